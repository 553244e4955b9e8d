<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInput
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInput))
        Me.lblInstruct = New System.Windows.Forms.Label()
        Me.lblCat1 = New System.Windows.Forms.Label()
        Me.lblCat2 = New System.Windows.Forms.Label()
        Me.lblCat3 = New System.Windows.Forms.Label()
        Me.lblCat4 = New System.Windows.Forms.Label()
        Me.lblCat5 = New System.Windows.Forms.Label()
        Me.lblCat6 = New System.Windows.Forms.Label()
        Me.lbl100 = New System.Windows.Forms.Label()
        Me.lbl200 = New System.Windows.Forms.Label()
        Me.lbl300 = New System.Windows.Forms.Label()
        Me.lbl400 = New System.Windows.Forms.Label()
        Me.lbl500 = New System.Windows.Forms.Label()
        Me.lblQ = New System.Windows.Forms.Label()
        Me.lblA = New System.Windows.Forms.Label()
        Me.lblA3 = New System.Windows.Forms.Label()
        Me.lblQ3 = New System.Windows.Forms.Label()
        Me.lblA2 = New System.Windows.Forms.Label()
        Me.lblQ2 = New System.Windows.Forms.Label()
        Me.lblA4 = New System.Windows.Forms.Label()
        Me.lblQ4 = New System.Windows.Forms.Label()
        Me.lblA5 = New System.Windows.Forms.Label()
        Me.lblQ5 = New System.Windows.Forms.Label()
        Me.txtQ1100 = New System.Windows.Forms.TextBox()
        Me.txtA1100 = New System.Windows.Forms.TextBox()
        Me.txtA1200 = New System.Windows.Forms.TextBox()
        Me.txtQ1200 = New System.Windows.Forms.TextBox()
        Me.txtA1300 = New System.Windows.Forms.TextBox()
        Me.txtQ1300 = New System.Windows.Forms.TextBox()
        Me.txtA1400 = New System.Windows.Forms.TextBox()
        Me.txtQ1400 = New System.Windows.Forms.TextBox()
        Me.txtA1500 = New System.Windows.Forms.TextBox()
        Me.txtQ1500 = New System.Windows.Forms.TextBox()
        Me.txtA2100 = New System.Windows.Forms.TextBox()
        Me.txtQ2100 = New System.Windows.Forms.TextBox()
        Me.txtA2400 = New System.Windows.Forms.TextBox()
        Me.txtQ2400 = New System.Windows.Forms.TextBox()
        Me.txtA2300 = New System.Windows.Forms.TextBox()
        Me.txtQ2300 = New System.Windows.Forms.TextBox()
        Me.txtA2200 = New System.Windows.Forms.TextBox()
        Me.txtQ2200 = New System.Windows.Forms.TextBox()
        Me.txtA3100 = New System.Windows.Forms.TextBox()
        Me.txtQ3100 = New System.Windows.Forms.TextBox()
        Me.txtA2500 = New System.Windows.Forms.TextBox()
        Me.txtQ2500 = New System.Windows.Forms.TextBox()
        Me.txtA3200 = New System.Windows.Forms.TextBox()
        Me.txtQ3200 = New System.Windows.Forms.TextBox()
        Me.txtA3300 = New System.Windows.Forms.TextBox()
        Me.txtQ3300 = New System.Windows.Forms.TextBox()
        Me.txtA3400 = New System.Windows.Forms.TextBox()
        Me.txtQ3400 = New System.Windows.Forms.TextBox()
        Me.txtA3500 = New System.Windows.Forms.TextBox()
        Me.txtQ3500 = New System.Windows.Forms.TextBox()
        Me.txtA4100 = New System.Windows.Forms.TextBox()
        Me.txtQ4100 = New System.Windows.Forms.TextBox()
        Me.txtA4200 = New System.Windows.Forms.TextBox()
        Me.txtQ4200 = New System.Windows.Forms.TextBox()
        Me.txtA4300 = New System.Windows.Forms.TextBox()
        Me.txtQ4300 = New System.Windows.Forms.TextBox()
        Me.txtA4400 = New System.Windows.Forms.TextBox()
        Me.txtQ4400 = New System.Windows.Forms.TextBox()
        Me.txtA4500 = New System.Windows.Forms.TextBox()
        Me.txtQ4500 = New System.Windows.Forms.TextBox()
        Me.txtA5100 = New System.Windows.Forms.TextBox()
        Me.txtQ5100 = New System.Windows.Forms.TextBox()
        Me.txtA5200 = New System.Windows.Forms.TextBox()
        Me.txtQ5200 = New System.Windows.Forms.TextBox()
        Me.txtA5300 = New System.Windows.Forms.TextBox()
        Me.txtQ5300 = New System.Windows.Forms.TextBox()
        Me.txtA5400 = New System.Windows.Forms.TextBox()
        Me.txtQ5400 = New System.Windows.Forms.TextBox()
        Me.txtA5500 = New System.Windows.Forms.TextBox()
        Me.txtQ5500 = New System.Windows.Forms.TextBox()
        Me.txtA6100 = New System.Windows.Forms.TextBox()
        Me.txtQ6100 = New System.Windows.Forms.TextBox()
        Me.txtA6200 = New System.Windows.Forms.TextBox()
        Me.txtQ6200 = New System.Windows.Forms.TextBox()
        Me.txtA6300 = New System.Windows.Forms.TextBox()
        Me.txtQ6300 = New System.Windows.Forms.TextBox()
        Me.txtA6400 = New System.Windows.Forms.TextBox()
        Me.txtQ6400 = New System.Windows.Forms.TextBox()
        Me.txtA6500 = New System.Windows.Forms.TextBox()
        Me.txtQ6500 = New System.Windows.Forms.TextBox()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.txtCat6 = New System.Windows.Forms.TextBox()
        Me.txtCat5 = New System.Windows.Forms.TextBox()
        Me.txtCat4 = New System.Windows.Forms.TextBox()
        Me.txtCat3 = New System.Windows.Forms.TextBox()
        Me.txtCat1 = New System.Windows.Forms.TextBox()
        Me.txtCat2 = New System.Windows.Forms.TextBox()
        Me.lblFinalQuestion = New System.Windows.Forms.Label()
        Me.lblFinalAnswer = New System.Windows.Forms.Label()
        Me.txtFinalA = New System.Windows.Forms.TextBox()
        Me.txtFinalQ = New System.Windows.Forms.TextBox()
        Me.txtFinalTopic = New System.Windows.Forms.TextBox()
        Me.lblFinalTopic = New System.Windows.Forms.Label()
        Me.cboOpen = New System.Windows.Forms.ComboBox()
        Me.lblSaved = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblInstruct
        '
        Me.lblInstruct.AutoSize = True
        Me.lblInstruct.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstruct.Location = New System.Drawing.Point(283, 0)
        Me.lblInstruct.Name = "lblInstruct"
        Me.lblInstruct.Size = New System.Drawing.Size(482, 26)
        Me.lblInstruct.TabIndex = 0
        Me.lblInstruct.Text = "Please enter the topics, questions, and answers below:"
        '
        'lblCat1
        '
        Me.lblCat1.AutoSize = True
        Me.lblCat1.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat1.Location = New System.Drawing.Point(117, 26)
        Me.lblCat1.Name = "lblCat1"
        Me.lblCat1.Size = New System.Drawing.Size(87, 20)
        Me.lblCat1.TabIndex = 1
        Me.lblCat1.Text = "Category 1:"
        '
        'lblCat2
        '
        Me.lblCat2.AutoSize = True
        Me.lblCat2.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat2.Location = New System.Drawing.Point(274, 26)
        Me.lblCat2.Name = "lblCat2"
        Me.lblCat2.Size = New System.Drawing.Size(89, 20)
        Me.lblCat2.TabIndex = 2
        Me.lblCat2.Text = "Category 2:"
        '
        'lblCat3
        '
        Me.lblCat3.AutoSize = True
        Me.lblCat3.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat3.Location = New System.Drawing.Point(432, 26)
        Me.lblCat3.Name = "lblCat3"
        Me.lblCat3.Size = New System.Drawing.Size(89, 20)
        Me.lblCat3.TabIndex = 3
        Me.lblCat3.Text = "Category 3:"
        '
        'lblCat4
        '
        Me.lblCat4.AutoSize = True
        Me.lblCat4.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat4.Location = New System.Drawing.Point(589, 26)
        Me.lblCat4.Name = "lblCat4"
        Me.lblCat4.Size = New System.Drawing.Size(89, 20)
        Me.lblCat4.TabIndex = 4
        Me.lblCat4.Text = "Category 4:"
        '
        'lblCat5
        '
        Me.lblCat5.AutoSize = True
        Me.lblCat5.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat5.Location = New System.Drawing.Point(746, 26)
        Me.lblCat5.Name = "lblCat5"
        Me.lblCat5.Size = New System.Drawing.Size(89, 20)
        Me.lblCat5.TabIndex = 5
        Me.lblCat5.Text = "Category 5:"
        '
        'lblCat6
        '
        Me.lblCat6.AutoSize = True
        Me.lblCat6.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat6.Location = New System.Drawing.Point(903, 26)
        Me.lblCat6.Name = "lblCat6"
        Me.lblCat6.Size = New System.Drawing.Size(89, 20)
        Me.lblCat6.TabIndex = 6
        Me.lblCat6.Text = "Category 6:"
        '
        'lbl100
        '
        Me.lbl100.AutoSize = True
        Me.lbl100.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl100.Location = New System.Drawing.Point(12, 74)
        Me.lbl100.Name = "lbl100"
        Me.lbl100.Size = New System.Drawing.Size(48, 20)
        Me.lbl100.TabIndex = 7
        Me.lbl100.Text = "$100:"
        '
        'lbl200
        '
        Me.lbl200.AutoSize = True
        Me.lbl200.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl200.Location = New System.Drawing.Point(11, 176)
        Me.lbl200.Name = "lbl200"
        Me.lbl200.Size = New System.Drawing.Size(50, 20)
        Me.lbl200.TabIndex = 8
        Me.lbl200.Text = "$200:"
        '
        'lbl300
        '
        Me.lbl300.AutoSize = True
        Me.lbl300.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl300.Location = New System.Drawing.Point(11, 280)
        Me.lbl300.Name = "lbl300"
        Me.lbl300.Size = New System.Drawing.Size(50, 20)
        Me.lbl300.TabIndex = 9
        Me.lbl300.Text = "$300:"
        '
        'lbl400
        '
        Me.lbl400.AutoSize = True
        Me.lbl400.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl400.Location = New System.Drawing.Point(11, 394)
        Me.lbl400.Name = "lbl400"
        Me.lbl400.Size = New System.Drawing.Size(50, 20)
        Me.lbl400.TabIndex = 10
        Me.lbl400.Text = "$400:"
        '
        'lbl500
        '
        Me.lbl500.AutoSize = True
        Me.lbl500.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl500.Location = New System.Drawing.Point(11, 500)
        Me.lbl500.Name = "lbl500"
        Me.lbl500.Size = New System.Drawing.Size(50, 20)
        Me.lbl500.TabIndex = 11
        Me.lbl500.Text = "$500:"
        '
        'lblQ
        '
        Me.lblQ.AutoSize = True
        Me.lblQ.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ.Location = New System.Drawing.Point(12, 94)
        Me.lblQ.Name = "lblQ"
        Me.lblQ.Size = New System.Drawing.Size(76, 20)
        Me.lblQ.TabIndex = 12
        Me.lblQ.Text = "Question:"
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.Location = New System.Drawing.Point(12, 134)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(65, 20)
        Me.lblA.TabIndex = 13
        Me.lblA.Text = "Answer:"
        '
        'lblA3
        '
        Me.lblA3.AutoSize = True
        Me.lblA3.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA3.Location = New System.Drawing.Point(11, 337)
        Me.lblA3.Name = "lblA3"
        Me.lblA3.Size = New System.Drawing.Size(65, 20)
        Me.lblA3.TabIndex = 15
        Me.lblA3.Text = "Answer:"
        '
        'lblQ3
        '
        Me.lblQ3.AutoSize = True
        Me.lblQ3.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ3.Location = New System.Drawing.Point(11, 300)
        Me.lblQ3.Name = "lblQ3"
        Me.lblQ3.Size = New System.Drawing.Size(76, 20)
        Me.lblQ3.TabIndex = 14
        Me.lblQ3.Text = "Question:"
        '
        'lblA2
        '
        Me.lblA2.AutoSize = True
        Me.lblA2.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2.Location = New System.Drawing.Point(11, 233)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(65, 20)
        Me.lblA2.TabIndex = 17
        Me.lblA2.Text = "Answer:"
        '
        'lblQ2
        '
        Me.lblQ2.AutoSize = True
        Me.lblQ2.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ2.Location = New System.Drawing.Point(11, 196)
        Me.lblQ2.Name = "lblQ2"
        Me.lblQ2.Size = New System.Drawing.Size(76, 20)
        Me.lblQ2.TabIndex = 16
        Me.lblQ2.Text = "Question:"
        '
        'lblA4
        '
        Me.lblA4.AutoSize = True
        Me.lblA4.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA4.Location = New System.Drawing.Point(11, 451)
        Me.lblA4.Name = "lblA4"
        Me.lblA4.Size = New System.Drawing.Size(65, 20)
        Me.lblA4.TabIndex = 19
        Me.lblA4.Text = "Answer:"
        '
        'lblQ4
        '
        Me.lblQ4.AutoSize = True
        Me.lblQ4.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ4.Location = New System.Drawing.Point(11, 414)
        Me.lblQ4.Name = "lblQ4"
        Me.lblQ4.Size = New System.Drawing.Size(76, 20)
        Me.lblQ4.TabIndex = 18
        Me.lblQ4.Text = "Question:"
        '
        'lblA5
        '
        Me.lblA5.AutoSize = True
        Me.lblA5.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA5.Location = New System.Drawing.Point(11, 557)
        Me.lblA5.Name = "lblA5"
        Me.lblA5.Size = New System.Drawing.Size(65, 20)
        Me.lblA5.TabIndex = 21
        Me.lblA5.Text = "Answer:"
        '
        'lblQ5
        '
        Me.lblQ5.AutoSize = True
        Me.lblQ5.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ5.Location = New System.Drawing.Point(11, 520)
        Me.lblQ5.Name = "lblQ5"
        Me.lblQ5.Size = New System.Drawing.Size(76, 20)
        Me.lblQ5.TabIndex = 20
        Me.lblQ5.Text = "Question:"
        '
        'txtQ1100
        '
        Me.txtQ1100.Location = New System.Drawing.Point(94, 73)
        Me.txtQ1100.Multiline = True
        Me.txtQ1100.Name = "txtQ1100"
        Me.txtQ1100.Size = New System.Drawing.Size(151, 39)
        Me.txtQ1100.TabIndex = 1
        Me.txtQ1100.Tag = "Question"
        '
        'txtA1100
        '
        Me.txtA1100.Location = New System.Drawing.Point(94, 118)
        Me.txtA1100.Multiline = True
        Me.txtA1100.Name = "txtA1100"
        Me.txtA1100.Size = New System.Drawing.Size(151, 42)
        Me.txtA1100.TabIndex = 31
        '
        'txtA1200
        '
        Me.txtA1200.Location = New System.Drawing.Point(93, 223)
        Me.txtA1200.Multiline = True
        Me.txtA1200.Name = "txtA1200"
        Me.txtA1200.Size = New System.Drawing.Size(151, 42)
        Me.txtA1200.TabIndex = 32
        '
        'txtQ1200
        '
        Me.txtQ1200.Location = New System.Drawing.Point(93, 178)
        Me.txtQ1200.Multiline = True
        Me.txtQ1200.Name = "txtQ1200"
        Me.txtQ1200.Size = New System.Drawing.Size(151, 39)
        Me.txtQ1200.TabIndex = 2
        Me.txtQ1200.Tag = "Question"
        '
        'txtA1300
        '
        Me.txtA1300.Location = New System.Drawing.Point(93, 327)
        Me.txtA1300.Multiline = True
        Me.txtA1300.Name = "txtA1300"
        Me.txtA1300.Size = New System.Drawing.Size(151, 42)
        Me.txtA1300.TabIndex = 33
        '
        'txtQ1300
        '
        Me.txtQ1300.Location = New System.Drawing.Point(93, 282)
        Me.txtQ1300.Multiline = True
        Me.txtQ1300.Name = "txtQ1300"
        Me.txtQ1300.Size = New System.Drawing.Size(151, 39)
        Me.txtQ1300.TabIndex = 3
        Me.txtQ1300.Tag = "Question"
        '
        'txtA1400
        '
        Me.txtA1400.Location = New System.Drawing.Point(93, 441)
        Me.txtA1400.Multiline = True
        Me.txtA1400.Name = "txtA1400"
        Me.txtA1400.Size = New System.Drawing.Size(151, 42)
        Me.txtA1400.TabIndex = 34
        '
        'txtQ1400
        '
        Me.txtQ1400.Location = New System.Drawing.Point(93, 396)
        Me.txtQ1400.Multiline = True
        Me.txtQ1400.Name = "txtQ1400"
        Me.txtQ1400.Size = New System.Drawing.Size(151, 39)
        Me.txtQ1400.TabIndex = 4
        Me.txtQ1400.Tag = "Question"
        '
        'txtA1500
        '
        Me.txtA1500.Location = New System.Drawing.Point(93, 545)
        Me.txtA1500.Multiline = True
        Me.txtA1500.Name = "txtA1500"
        Me.txtA1500.Size = New System.Drawing.Size(151, 42)
        Me.txtA1500.TabIndex = 35
        '
        'txtQ1500
        '
        Me.txtQ1500.Location = New System.Drawing.Point(93, 500)
        Me.txtQ1500.Multiline = True
        Me.txtQ1500.Name = "txtQ1500"
        Me.txtQ1500.Size = New System.Drawing.Size(151, 39)
        Me.txtQ1500.TabIndex = 5
        Me.txtQ1500.Tag = "Question"
        '
        'txtA2100
        '
        Me.txtA2100.Location = New System.Drawing.Point(251, 118)
        Me.txtA2100.Multiline = True
        Me.txtA2100.Name = "txtA2100"
        Me.txtA2100.Size = New System.Drawing.Size(151, 42)
        Me.txtA2100.TabIndex = 36
        '
        'txtQ2100
        '
        Me.txtQ2100.Location = New System.Drawing.Point(251, 73)
        Me.txtQ2100.Multiline = True
        Me.txtQ2100.Name = "txtQ2100"
        Me.txtQ2100.Size = New System.Drawing.Size(151, 39)
        Me.txtQ2100.TabIndex = 6
        Me.txtQ2100.Tag = "Question"
        '
        'txtA2400
        '
        Me.txtA2400.Location = New System.Drawing.Point(250, 439)
        Me.txtA2400.Multiline = True
        Me.txtA2400.Name = "txtA2400"
        Me.txtA2400.Size = New System.Drawing.Size(151, 42)
        Me.txtA2400.TabIndex = 39
        '
        'txtQ2400
        '
        Me.txtQ2400.Location = New System.Drawing.Point(250, 394)
        Me.txtQ2400.Multiline = True
        Me.txtQ2400.Name = "txtQ2400"
        Me.txtQ2400.Size = New System.Drawing.Size(151, 39)
        Me.txtQ2400.TabIndex = 9
        Me.txtQ2400.Tag = "Question"
        '
        'txtA2300
        '
        Me.txtA2300.Location = New System.Drawing.Point(250, 327)
        Me.txtA2300.Multiline = True
        Me.txtA2300.Name = "txtA2300"
        Me.txtA2300.Size = New System.Drawing.Size(151, 42)
        Me.txtA2300.TabIndex = 38
        '
        'txtQ2300
        '
        Me.txtQ2300.Location = New System.Drawing.Point(250, 282)
        Me.txtQ2300.Multiline = True
        Me.txtQ2300.Name = "txtQ2300"
        Me.txtQ2300.Size = New System.Drawing.Size(151, 39)
        Me.txtQ2300.TabIndex = 8
        Me.txtQ2300.Tag = "Question"
        '
        'txtA2200
        '
        Me.txtA2200.Location = New System.Drawing.Point(250, 223)
        Me.txtA2200.Multiline = True
        Me.txtA2200.Name = "txtA2200"
        Me.txtA2200.Size = New System.Drawing.Size(151, 42)
        Me.txtA2200.TabIndex = 37
        '
        'txtQ2200
        '
        Me.txtQ2200.Location = New System.Drawing.Point(250, 178)
        Me.txtQ2200.Multiline = True
        Me.txtQ2200.Name = "txtQ2200"
        Me.txtQ2200.Size = New System.Drawing.Size(151, 39)
        Me.txtQ2200.TabIndex = 7
        Me.txtQ2200.Tag = "Question"
        '
        'txtA3100
        '
        Me.txtA3100.Location = New System.Drawing.Point(408, 118)
        Me.txtA3100.Multiline = True
        Me.txtA3100.Name = "txtA3100"
        Me.txtA3100.Size = New System.Drawing.Size(151, 42)
        Me.txtA3100.TabIndex = 41
        '
        'txtQ3100
        '
        Me.txtQ3100.Location = New System.Drawing.Point(408, 73)
        Me.txtQ3100.Multiline = True
        Me.txtQ3100.Name = "txtQ3100"
        Me.txtQ3100.Size = New System.Drawing.Size(151, 39)
        Me.txtQ3100.TabIndex = 11
        Me.txtQ3100.Tag = "Question"
        '
        'txtA2500
        '
        Me.txtA2500.Location = New System.Drawing.Point(250, 545)
        Me.txtA2500.Multiline = True
        Me.txtA2500.Name = "txtA2500"
        Me.txtA2500.Size = New System.Drawing.Size(151, 42)
        Me.txtA2500.TabIndex = 40
        '
        'txtQ2500
        '
        Me.txtQ2500.Location = New System.Drawing.Point(250, 500)
        Me.txtQ2500.Multiline = True
        Me.txtQ2500.Name = "txtQ2500"
        Me.txtQ2500.Size = New System.Drawing.Size(151, 39)
        Me.txtQ2500.TabIndex = 10
        Me.txtQ2500.Tag = "Question"
        '
        'txtA3200
        '
        Me.txtA3200.Location = New System.Drawing.Point(407, 223)
        Me.txtA3200.Multiline = True
        Me.txtA3200.Name = "txtA3200"
        Me.txtA3200.Size = New System.Drawing.Size(151, 42)
        Me.txtA3200.TabIndex = 42
        '
        'txtQ3200
        '
        Me.txtQ3200.Location = New System.Drawing.Point(407, 178)
        Me.txtQ3200.Multiline = True
        Me.txtQ3200.Name = "txtQ3200"
        Me.txtQ3200.Size = New System.Drawing.Size(151, 39)
        Me.txtQ3200.TabIndex = 12
        Me.txtQ3200.Tag = "Question"
        '
        'txtA3300
        '
        Me.txtA3300.Location = New System.Drawing.Point(407, 327)
        Me.txtA3300.Multiline = True
        Me.txtA3300.Name = "txtA3300"
        Me.txtA3300.Size = New System.Drawing.Size(151, 42)
        Me.txtA3300.TabIndex = 43
        '
        'txtQ3300
        '
        Me.txtQ3300.Location = New System.Drawing.Point(407, 282)
        Me.txtQ3300.Multiline = True
        Me.txtQ3300.Name = "txtQ3300"
        Me.txtQ3300.Size = New System.Drawing.Size(151, 39)
        Me.txtQ3300.TabIndex = 13
        Me.txtQ3300.Tag = "Question"
        '
        'txtA3400
        '
        Me.txtA3400.Location = New System.Drawing.Point(407, 439)
        Me.txtA3400.Multiline = True
        Me.txtA3400.Name = "txtA3400"
        Me.txtA3400.Size = New System.Drawing.Size(151, 42)
        Me.txtA3400.TabIndex = 44
        '
        'txtQ3400
        '
        Me.txtQ3400.Location = New System.Drawing.Point(407, 394)
        Me.txtQ3400.Multiline = True
        Me.txtQ3400.Name = "txtQ3400"
        Me.txtQ3400.Size = New System.Drawing.Size(151, 39)
        Me.txtQ3400.TabIndex = 14
        Me.txtQ3400.Tag = "Question"
        '
        'txtA3500
        '
        Me.txtA3500.Location = New System.Drawing.Point(407, 545)
        Me.txtA3500.Multiline = True
        Me.txtA3500.Name = "txtA3500"
        Me.txtA3500.Size = New System.Drawing.Size(151, 42)
        Me.txtA3500.TabIndex = 45
        '
        'txtQ3500
        '
        Me.txtQ3500.Location = New System.Drawing.Point(407, 500)
        Me.txtQ3500.Multiline = True
        Me.txtQ3500.Name = "txtQ3500"
        Me.txtQ3500.Size = New System.Drawing.Size(151, 39)
        Me.txtQ3500.TabIndex = 15
        Me.txtQ3500.Tag = "Question"
        '
        'txtA4100
        '
        Me.txtA4100.Location = New System.Drawing.Point(565, 118)
        Me.txtA4100.Multiline = True
        Me.txtA4100.Name = "txtA4100"
        Me.txtA4100.Size = New System.Drawing.Size(151, 42)
        Me.txtA4100.TabIndex = 46
        '
        'txtQ4100
        '
        Me.txtQ4100.Location = New System.Drawing.Point(565, 73)
        Me.txtQ4100.Multiline = True
        Me.txtQ4100.Name = "txtQ4100"
        Me.txtQ4100.Size = New System.Drawing.Size(151, 39)
        Me.txtQ4100.TabIndex = 16
        Me.txtQ4100.Tag = "Question"
        '
        'txtA4200
        '
        Me.txtA4200.Location = New System.Drawing.Point(564, 223)
        Me.txtA4200.Multiline = True
        Me.txtA4200.Name = "txtA4200"
        Me.txtA4200.Size = New System.Drawing.Size(151, 42)
        Me.txtA4200.TabIndex = 47
        '
        'txtQ4200
        '
        Me.txtQ4200.Location = New System.Drawing.Point(564, 178)
        Me.txtQ4200.Multiline = True
        Me.txtQ4200.Name = "txtQ4200"
        Me.txtQ4200.Size = New System.Drawing.Size(151, 39)
        Me.txtQ4200.TabIndex = 17
        Me.txtQ4200.Tag = "Question"
        '
        'txtA4300
        '
        Me.txtA4300.Location = New System.Drawing.Point(565, 327)
        Me.txtA4300.Multiline = True
        Me.txtA4300.Name = "txtA4300"
        Me.txtA4300.Size = New System.Drawing.Size(151, 42)
        Me.txtA4300.TabIndex = 48
        '
        'txtQ4300
        '
        Me.txtQ4300.Location = New System.Drawing.Point(565, 282)
        Me.txtQ4300.Multiline = True
        Me.txtQ4300.Name = "txtQ4300"
        Me.txtQ4300.Size = New System.Drawing.Size(151, 39)
        Me.txtQ4300.TabIndex = 18
        Me.txtQ4300.Tag = "Question"
        '
        'txtA4400
        '
        Me.txtA4400.Location = New System.Drawing.Point(565, 439)
        Me.txtA4400.Multiline = True
        Me.txtA4400.Name = "txtA4400"
        Me.txtA4400.Size = New System.Drawing.Size(151, 42)
        Me.txtA4400.TabIndex = 49
        '
        'txtQ4400
        '
        Me.txtQ4400.Location = New System.Drawing.Point(565, 394)
        Me.txtQ4400.Multiline = True
        Me.txtQ4400.Name = "txtQ4400"
        Me.txtQ4400.Size = New System.Drawing.Size(151, 39)
        Me.txtQ4400.TabIndex = 19
        Me.txtQ4400.Tag = "Question"
        '
        'txtA4500
        '
        Me.txtA4500.Location = New System.Drawing.Point(565, 545)
        Me.txtA4500.Multiline = True
        Me.txtA4500.Name = "txtA4500"
        Me.txtA4500.Size = New System.Drawing.Size(151, 42)
        Me.txtA4500.TabIndex = 50
        '
        'txtQ4500
        '
        Me.txtQ4500.Location = New System.Drawing.Point(565, 500)
        Me.txtQ4500.Multiline = True
        Me.txtQ4500.Name = "txtQ4500"
        Me.txtQ4500.Size = New System.Drawing.Size(151, 39)
        Me.txtQ4500.TabIndex = 20
        Me.txtQ4500.Tag = "Question"
        '
        'txtA5100
        '
        Me.txtA5100.Location = New System.Drawing.Point(722, 118)
        Me.txtA5100.Multiline = True
        Me.txtA5100.Name = "txtA5100"
        Me.txtA5100.Size = New System.Drawing.Size(151, 42)
        Me.txtA5100.TabIndex = 51
        '
        'txtQ5100
        '
        Me.txtQ5100.Location = New System.Drawing.Point(722, 73)
        Me.txtQ5100.Multiline = True
        Me.txtQ5100.Name = "txtQ5100"
        Me.txtQ5100.Size = New System.Drawing.Size(151, 39)
        Me.txtQ5100.TabIndex = 21
        Me.txtQ5100.Tag = "Question"
        '
        'txtA5200
        '
        Me.txtA5200.Location = New System.Drawing.Point(721, 223)
        Me.txtA5200.Multiline = True
        Me.txtA5200.Name = "txtA5200"
        Me.txtA5200.Size = New System.Drawing.Size(151, 42)
        Me.txtA5200.TabIndex = 52
        '
        'txtQ5200
        '
        Me.txtQ5200.Location = New System.Drawing.Point(721, 178)
        Me.txtQ5200.Multiline = True
        Me.txtQ5200.Name = "txtQ5200"
        Me.txtQ5200.Size = New System.Drawing.Size(151, 39)
        Me.txtQ5200.TabIndex = 22
        Me.txtQ5200.Tag = "Question"
        '
        'txtA5300
        '
        Me.txtA5300.Location = New System.Drawing.Point(721, 327)
        Me.txtA5300.Multiline = True
        Me.txtA5300.Name = "txtA5300"
        Me.txtA5300.Size = New System.Drawing.Size(151, 42)
        Me.txtA5300.TabIndex = 53
        '
        'txtQ5300
        '
        Me.txtQ5300.Location = New System.Drawing.Point(721, 282)
        Me.txtQ5300.Multiline = True
        Me.txtQ5300.Name = "txtQ5300"
        Me.txtQ5300.Size = New System.Drawing.Size(151, 39)
        Me.txtQ5300.TabIndex = 23
        Me.txtQ5300.Tag = "Question"
        '
        'txtA5400
        '
        Me.txtA5400.Location = New System.Drawing.Point(721, 439)
        Me.txtA5400.Multiline = True
        Me.txtA5400.Name = "txtA5400"
        Me.txtA5400.Size = New System.Drawing.Size(151, 42)
        Me.txtA5400.TabIndex = 54
        '
        'txtQ5400
        '
        Me.txtQ5400.Location = New System.Drawing.Point(721, 394)
        Me.txtQ5400.Multiline = True
        Me.txtQ5400.Name = "txtQ5400"
        Me.txtQ5400.Size = New System.Drawing.Size(151, 39)
        Me.txtQ5400.TabIndex = 24
        Me.txtQ5400.Tag = "Question"
        '
        'txtA5500
        '
        Me.txtA5500.Location = New System.Drawing.Point(722, 545)
        Me.txtA5500.Multiline = True
        Me.txtA5500.Name = "txtA5500"
        Me.txtA5500.Size = New System.Drawing.Size(151, 42)
        Me.txtA5500.TabIndex = 55
        '
        'txtQ5500
        '
        Me.txtQ5500.Location = New System.Drawing.Point(722, 500)
        Me.txtQ5500.Multiline = True
        Me.txtQ5500.Name = "txtQ5500"
        Me.txtQ5500.Size = New System.Drawing.Size(151, 39)
        Me.txtQ5500.TabIndex = 25
        Me.txtQ5500.Tag = "Question"
        '
        'txtA6100
        '
        Me.txtA6100.Location = New System.Drawing.Point(879, 118)
        Me.txtA6100.Multiline = True
        Me.txtA6100.Name = "txtA6100"
        Me.txtA6100.Size = New System.Drawing.Size(151, 42)
        Me.txtA6100.TabIndex = 56
        '
        'txtQ6100
        '
        Me.txtQ6100.Location = New System.Drawing.Point(879, 73)
        Me.txtQ6100.Multiline = True
        Me.txtQ6100.Name = "txtQ6100"
        Me.txtQ6100.Size = New System.Drawing.Size(151, 39)
        Me.txtQ6100.TabIndex = 26
        Me.txtQ6100.Tag = "Question"
        '
        'txtA6200
        '
        Me.txtA6200.Location = New System.Drawing.Point(879, 223)
        Me.txtA6200.Multiline = True
        Me.txtA6200.Name = "txtA6200"
        Me.txtA6200.Size = New System.Drawing.Size(151, 42)
        Me.txtA6200.TabIndex = 57
        '
        'txtQ6200
        '
        Me.txtQ6200.Location = New System.Drawing.Point(879, 178)
        Me.txtQ6200.Multiline = True
        Me.txtQ6200.Name = "txtQ6200"
        Me.txtQ6200.Size = New System.Drawing.Size(151, 39)
        Me.txtQ6200.TabIndex = 27
        Me.txtQ6200.Tag = "Question"
        '
        'txtA6300
        '
        Me.txtA6300.Location = New System.Drawing.Point(879, 327)
        Me.txtA6300.Multiline = True
        Me.txtA6300.Name = "txtA6300"
        Me.txtA6300.Size = New System.Drawing.Size(151, 42)
        Me.txtA6300.TabIndex = 58
        '
        'txtQ6300
        '
        Me.txtQ6300.Location = New System.Drawing.Point(879, 282)
        Me.txtQ6300.Multiline = True
        Me.txtQ6300.Name = "txtQ6300"
        Me.txtQ6300.Size = New System.Drawing.Size(151, 39)
        Me.txtQ6300.TabIndex = 28
        Me.txtQ6300.Tag = "Question"
        '
        'txtA6400
        '
        Me.txtA6400.Location = New System.Drawing.Point(879, 439)
        Me.txtA6400.Multiline = True
        Me.txtA6400.Name = "txtA6400"
        Me.txtA6400.Size = New System.Drawing.Size(151, 42)
        Me.txtA6400.TabIndex = 59
        '
        'txtQ6400
        '
        Me.txtQ6400.Location = New System.Drawing.Point(879, 394)
        Me.txtQ6400.Multiline = True
        Me.txtQ6400.Name = "txtQ6400"
        Me.txtQ6400.Size = New System.Drawing.Size(151, 39)
        Me.txtQ6400.TabIndex = 29
        Me.txtQ6400.Tag = "Question"
        '
        'txtA6500
        '
        Me.txtA6500.Location = New System.Drawing.Point(879, 545)
        Me.txtA6500.Multiline = True
        Me.txtA6500.Name = "txtA6500"
        Me.txtA6500.Size = New System.Drawing.Size(151, 42)
        Me.txtA6500.TabIndex = 60
        '
        'txtQ6500
        '
        Me.txtQ6500.Location = New System.Drawing.Point(879, 500)
        Me.txtQ6500.Multiline = True
        Me.txtQ6500.Name = "txtQ6500"
        Me.txtQ6500.Size = New System.Drawing.Size(151, 39)
        Me.txtQ6500.TabIndex = 30
        Me.txtQ6500.Tag = "Question"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(963, 865)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 23)
        Me.btnReset.TabIndex = 82
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.Location = New System.Drawing.Point(374, 813)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(363, 75)
        Me.btnStart.TabIndex = 83
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(2, 865)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 84
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape2, Me.LineShape3, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1040, 890)
        Me.ShapeContainer1.TabIndex = 85
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 10
        Me.LineShape12.X2 = 1031
        Me.LineShape12.Y1 = 65
        Me.LineShape12.Y2 = 65
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 10
        Me.LineShape11.X2 = 1031
        Me.LineShape11.Y1 = 592
        Me.LineShape11.Y2 = 592
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 88
        Me.LineShape10.X2 = 88
        Me.LineShape10.Y1 = 54
        Me.LineShape10.Y2 = 592
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 875
        Me.LineShape9.X2 = 875
        Me.LineShape9.Y1 = 54
        Me.LineShape9.Y2 = 592
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 718
        Me.LineShape8.X2 = 718
        Me.LineShape8.Y1 = 54
        Me.LineShape8.Y2 = 592
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 561
        Me.LineShape7.X2 = 561
        Me.LineShape7.Y1 = 54
        Me.LineShape7.Y2 = 592
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 404
        Me.LineShape6.X2 = 404
        Me.LineShape6.Y1 = 54
        Me.LineShape6.Y2 = 592
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 247
        Me.LineShape5.X2 = 247
        Me.LineShape5.Y1 = 54
        Me.LineShape5.Y2 = 592
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 10
        Me.LineShape4.X2 = 1031
        Me.LineShape4.Y1 = 172
        Me.LineShape4.Y2 = 172
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 10
        Me.LineShape2.X2 = 1031
        Me.LineShape2.Y1 = 386
        Me.LineShape2.Y2 = 386
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 10
        Me.LineShape3.X2 = 1031
        Me.LineShape3.Y1 = 277
        Me.LineShape3.Y2 = 277
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 10
        Me.LineShape1.X2 = 1031
        Me.LineShape1.Y1 = 494
        Me.LineShape1.Y2 = 494
        '
        'txtCat6
        '
        Me.txtCat6.Location = New System.Drawing.Point(907, 46)
        Me.txtCat6.Name = "txtCat6"
        Me.txtCat6.Size = New System.Drawing.Size(100, 20)
        Me.txtCat6.TabIndex = 87
        '
        'txtCat5
        '
        Me.txtCat5.Location = New System.Drawing.Point(750, 46)
        Me.txtCat5.Name = "txtCat5"
        Me.txtCat5.Size = New System.Drawing.Size(100, 20)
        Me.txtCat5.TabIndex = 88
        '
        'txtCat4
        '
        Me.txtCat4.Location = New System.Drawing.Point(593, 46)
        Me.txtCat4.Name = "txtCat4"
        Me.txtCat4.Size = New System.Drawing.Size(100, 20)
        Me.txtCat4.TabIndex = 89
        '
        'txtCat3
        '
        Me.txtCat3.Location = New System.Drawing.Point(436, 46)
        Me.txtCat3.Name = "txtCat3"
        Me.txtCat3.Size = New System.Drawing.Size(100, 20)
        Me.txtCat3.TabIndex = 90
        '
        'txtCat1
        '
        Me.txtCat1.Location = New System.Drawing.Point(121, 46)
        Me.txtCat1.Name = "txtCat1"
        Me.txtCat1.Size = New System.Drawing.Size(100, 20)
        Me.txtCat1.TabIndex = 91
        '
        'txtCat2
        '
        Me.txtCat2.Location = New System.Drawing.Point(278, 46)
        Me.txtCat2.Name = "txtCat2"
        Me.txtCat2.Size = New System.Drawing.Size(100, 20)
        Me.txtCat2.TabIndex = 92
        '
        'lblFinalQuestion
        '
        Me.lblFinalQuestion.AutoSize = True
        Me.lblFinalQuestion.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalQuestion.Location = New System.Drawing.Point(400, 641)
        Me.lblFinalQuestion.Name = "lblFinalQuestion"
        Me.lblFinalQuestion.Size = New System.Drawing.Size(232, 26)
        Me.lblFinalQuestion.TabIndex = 93
        Me.lblFinalQuestion.Text = "Final Jeopardy Question:"
        '
        'lblFinalAnswer
        '
        Me.lblFinalAnswer.AutoSize = True
        Me.lblFinalAnswer.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalAnswer.Location = New System.Drawing.Point(413, 706)
        Me.lblFinalAnswer.Name = "lblFinalAnswer"
        Me.lblFinalAnswer.Size = New System.Drawing.Size(219, 26)
        Me.lblFinalAnswer.TabIndex = 94
        Me.lblFinalAnswer.Text = "Final Jeopardy Answer:"
        '
        'txtFinalA
        '
        Me.txtFinalA.Location = New System.Drawing.Point(638, 673)
        Me.txtFinalA.Multiline = True
        Me.txtFinalA.Name = "txtFinalA"
        Me.txtFinalA.Size = New System.Drawing.Size(389, 59)
        Me.txtFinalA.TabIndex = 95
        '
        'txtFinalQ
        '
        Me.txtFinalQ.Location = New System.Drawing.Point(638, 604)
        Me.txtFinalQ.Multiline = True
        Me.txtFinalQ.Name = "txtFinalQ"
        Me.txtFinalQ.Size = New System.Drawing.Size(389, 63)
        Me.txtFinalQ.TabIndex = 96
        '
        'txtFinalTopic
        '
        Me.txtFinalTopic.Location = New System.Drawing.Point(212, 673)
        Me.txtFinalTopic.Name = "txtFinalTopic"
        Me.txtFinalTopic.Size = New System.Drawing.Size(135, 20)
        Me.txtFinalTopic.TabIndex = 98
        '
        'lblFinalTopic
        '
        Me.lblFinalTopic.AutoSize = True
        Me.lblFinalTopic.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalTopic.Location = New System.Drawing.Point(5, 667)
        Me.lblFinalTopic.Name = "lblFinalTopic"
        Me.lblFinalTopic.Size = New System.Drawing.Size(201, 26)
        Me.lblFinalTopic.TabIndex = 97
        Me.lblFinalTopic.Text = "Final Jeopardy Topic:"
        '
        'cboOpen
        '
        Me.cboOpen.FormattingEnabled = True
        Me.cboOpen.Location = New System.Drawing.Point(453, 765)
        Me.cboOpen.Name = "cboOpen"
        Me.cboOpen.Size = New System.Drawing.Size(121, 21)
        Me.cboOpen.TabIndex = 99
        '
        'lblSaved
        '
        Me.lblSaved.AutoSize = True
        Me.lblSaved.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaved.Location = New System.Drawing.Point(295, 765)
        Me.lblSaved.Name = "lblSaved"
        Me.lblSaved.Size = New System.Drawing.Size(152, 23)
        Me.lblSaved.TabIndex = 100
        Me.lblSaved.Text = "Open Saved Games:"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(616, 752)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(158, 52)
        Me.btnSave.TabIndex = 101
        Me.btnSave.Text = "Save Current Game"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'frmInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1040, 890)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblSaved)
        Me.Controls.Add(Me.cboOpen)
        Me.Controls.Add(Me.txtFinalTopic)
        Me.Controls.Add(Me.lblFinalTopic)
        Me.Controls.Add(Me.txtFinalQ)
        Me.Controls.Add(Me.txtFinalA)
        Me.Controls.Add(Me.lblFinalAnswer)
        Me.Controls.Add(Me.lblFinalQuestion)
        Me.Controls.Add(Me.txtCat2)
        Me.Controls.Add(Me.txtCat1)
        Me.Controls.Add(Me.txtCat3)
        Me.Controls.Add(Me.txtCat4)
        Me.Controls.Add(Me.txtCat5)
        Me.Controls.Add(Me.txtCat6)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.txtA6500)
        Me.Controls.Add(Me.txtQ6500)
        Me.Controls.Add(Me.txtA6400)
        Me.Controls.Add(Me.txtQ6400)
        Me.Controls.Add(Me.txtA6300)
        Me.Controls.Add(Me.txtQ6300)
        Me.Controls.Add(Me.txtA6200)
        Me.Controls.Add(Me.txtQ6200)
        Me.Controls.Add(Me.txtA6100)
        Me.Controls.Add(Me.txtQ6100)
        Me.Controls.Add(Me.txtA5500)
        Me.Controls.Add(Me.txtQ5500)
        Me.Controls.Add(Me.txtA5400)
        Me.Controls.Add(Me.txtQ5400)
        Me.Controls.Add(Me.txtA5300)
        Me.Controls.Add(Me.txtQ5300)
        Me.Controls.Add(Me.txtA5200)
        Me.Controls.Add(Me.txtQ5200)
        Me.Controls.Add(Me.txtA5100)
        Me.Controls.Add(Me.txtQ5100)
        Me.Controls.Add(Me.txtA4500)
        Me.Controls.Add(Me.txtQ4500)
        Me.Controls.Add(Me.txtA4400)
        Me.Controls.Add(Me.txtQ4400)
        Me.Controls.Add(Me.txtA4300)
        Me.Controls.Add(Me.txtQ4300)
        Me.Controls.Add(Me.txtA4200)
        Me.Controls.Add(Me.txtQ4200)
        Me.Controls.Add(Me.txtA4100)
        Me.Controls.Add(Me.txtQ4100)
        Me.Controls.Add(Me.txtA3500)
        Me.Controls.Add(Me.txtQ3500)
        Me.Controls.Add(Me.txtA3400)
        Me.Controls.Add(Me.txtQ3400)
        Me.Controls.Add(Me.txtA3300)
        Me.Controls.Add(Me.txtQ3300)
        Me.Controls.Add(Me.txtA3200)
        Me.Controls.Add(Me.txtQ3200)
        Me.Controls.Add(Me.txtA2500)
        Me.Controls.Add(Me.txtQ2500)
        Me.Controls.Add(Me.txtA3100)
        Me.Controls.Add(Me.txtQ3100)
        Me.Controls.Add(Me.txtA2200)
        Me.Controls.Add(Me.txtQ2200)
        Me.Controls.Add(Me.txtA2300)
        Me.Controls.Add(Me.txtQ2300)
        Me.Controls.Add(Me.txtA2400)
        Me.Controls.Add(Me.txtQ2400)
        Me.Controls.Add(Me.txtA2100)
        Me.Controls.Add(Me.txtQ2100)
        Me.Controls.Add(Me.txtA1500)
        Me.Controls.Add(Me.txtQ1500)
        Me.Controls.Add(Me.txtA1400)
        Me.Controls.Add(Me.txtQ1400)
        Me.Controls.Add(Me.txtA1300)
        Me.Controls.Add(Me.txtQ1300)
        Me.Controls.Add(Me.txtA1200)
        Me.Controls.Add(Me.txtQ1200)
        Me.Controls.Add(Me.txtA1100)
        Me.Controls.Add(Me.txtQ1100)
        Me.Controls.Add(Me.lblA5)
        Me.Controls.Add(Me.lblQ5)
        Me.Controls.Add(Me.lblA4)
        Me.Controls.Add(Me.lblQ4)
        Me.Controls.Add(Me.lblA2)
        Me.Controls.Add(Me.lblQ2)
        Me.Controls.Add(Me.lblA3)
        Me.Controls.Add(Me.lblQ3)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.lbl500)
        Me.Controls.Add(Me.lbl400)
        Me.Controls.Add(Me.lbl300)
        Me.Controls.Add(Me.lbl200)
        Me.Controls.Add(Me.lbl100)
        Me.Controls.Add(Me.lblCat6)
        Me.Controls.Add(Me.lblCat5)
        Me.Controls.Add(Me.lblCat4)
        Me.Controls.Add(Me.lblCat3)
        Me.Controls.Add(Me.lblCat2)
        Me.Controls.Add(Me.lblCat1)
        Me.Controls.Add(Me.lblInstruct)
        Me.Controls.Add(Me.lblQ)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1056, 929)
        Me.MinimumSize = New System.Drawing.Size(1056, 929)
        Me.Name = "frmInput"
        Me.Text = "Jeopardy Game Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInstruct As Label
    Friend WithEvents lblCat1 As Label
    Friend WithEvents lblCat2 As Label
    Friend WithEvents lblCat3 As Label
    Friend WithEvents lblCat4 As Label
    Friend WithEvents lblCat5 As Label
    Friend WithEvents lblCat6 As Label
    Friend WithEvents lbl100 As Label
    Friend WithEvents lbl200 As Label
    Friend WithEvents lbl300 As Label
    Friend WithEvents lbl400 As Label
    Friend WithEvents lbl500 As Label
    Friend WithEvents lblQ As Label
    Friend WithEvents lblA As Label
    Friend WithEvents lblA3 As Label
    Friend WithEvents lblQ3 As Label
    Friend WithEvents lblA2 As Label
    Friend WithEvents lblQ2 As Label
    Friend WithEvents lblA4 As Label
    Friend WithEvents lblQ4 As Label
    Friend WithEvents lblA5 As Label
    Friend WithEvents lblQ5 As Label
    Friend WithEvents txtQ1100 As TextBox
    Friend WithEvents txtA1100 As TextBox
    Friend WithEvents txtA1200 As TextBox
    Friend WithEvents txtQ1200 As TextBox
    Friend WithEvents txtA1300 As TextBox
    Friend WithEvents txtQ1300 As TextBox
    Friend WithEvents txtA1400 As TextBox
    Friend WithEvents txtQ1400 As TextBox
    Friend WithEvents txtA1500 As TextBox
    Friend WithEvents txtQ1500 As TextBox
    Friend WithEvents txtA2100 As TextBox
    Friend WithEvents txtQ2100 As TextBox
    Friend WithEvents txtA2400 As TextBox
    Friend WithEvents txtQ2400 As TextBox
    Friend WithEvents txtA2300 As TextBox
    Friend WithEvents txtQ2300 As TextBox
    Friend WithEvents txtA2200 As TextBox
    Friend WithEvents txtQ2200 As TextBox
    Friend WithEvents txtA3100 As TextBox
    Friend WithEvents txtQ3100 As TextBox
    Friend WithEvents txtA2500 As TextBox
    Friend WithEvents txtQ2500 As TextBox
    Friend WithEvents txtA3200 As TextBox
    Friend WithEvents txtQ3200 As TextBox
    Friend WithEvents txtA3300 As TextBox
    Friend WithEvents txtQ3300 As TextBox
    Friend WithEvents txtA3400 As TextBox
    Friend WithEvents txtQ3400 As TextBox
    Friend WithEvents txtA3500 As TextBox
    Friend WithEvents txtQ3500 As TextBox
    Friend WithEvents txtA4100 As TextBox
    Friend WithEvents txtQ4100 As TextBox
    Friend WithEvents txtA4200 As TextBox
    Friend WithEvents txtQ4200 As TextBox
    Friend WithEvents txtA4300 As TextBox
    Friend WithEvents txtQ4300 As TextBox
    Friend WithEvents txtA4400 As TextBox
    Friend WithEvents txtQ4400 As TextBox
    Friend WithEvents txtA4500 As TextBox
    Friend WithEvents txtQ4500 As TextBox
    Friend WithEvents txtA5100 As TextBox
    Friend WithEvents txtQ5100 As TextBox
    Friend WithEvents txtA5200 As TextBox
    Friend WithEvents txtQ5200 As TextBox
    Friend WithEvents txtA5300 As TextBox
    Friend WithEvents txtQ5300 As TextBox
    Friend WithEvents txtA5400 As TextBox
    Friend WithEvents txtQ5400 As TextBox
    Friend WithEvents txtA5500 As TextBox
    Friend WithEvents txtQ5500 As TextBox
    Friend WithEvents txtA6100 As TextBox
    Friend WithEvents txtQ6100 As TextBox
    Friend WithEvents txtA6200 As TextBox
    Friend WithEvents txtQ6200 As TextBox
    Friend WithEvents txtA6300 As TextBox
    Friend WithEvents txtQ6300 As TextBox
    Friend WithEvents txtA6400 As TextBox
    Friend WithEvents txtQ6400 As TextBox
    Friend WithEvents txtA6500 As TextBox
    Friend WithEvents txtQ6500 As TextBox
    Friend WithEvents btnReset As Button
    Friend WithEvents btnStart As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents LineShape10 As PowerPacks.LineShape
    Friend WithEvents LineShape9 As PowerPacks.LineShape
    Friend WithEvents LineShape8 As PowerPacks.LineShape
    Friend WithEvents LineShape7 As PowerPacks.LineShape
    Friend WithEvents LineShape6 As PowerPacks.LineShape
    Friend WithEvents LineShape5 As PowerPacks.LineShape
    Friend WithEvents LineShape4 As PowerPacks.LineShape
    Friend WithEvents LineShape2 As PowerPacks.LineShape
    Friend WithEvents LineShape3 As PowerPacks.LineShape
    Friend WithEvents LineShape1 As PowerPacks.LineShape
    Friend WithEvents LineShape12 As PowerPacks.LineShape
    Friend WithEvents LineShape11 As PowerPacks.LineShape
    Friend WithEvents txtCat6 As TextBox
    Friend WithEvents txtCat5 As TextBox
    Friend WithEvents txtCat4 As TextBox
    Friend WithEvents txtCat3 As TextBox
    Friend WithEvents txtCat1 As TextBox
    Friend WithEvents txtCat2 As TextBox
    Friend WithEvents lblFinalQuestion As Label
    Friend WithEvents lblFinalAnswer As Label
    Friend WithEvents txtFinalA As TextBox
    Friend WithEvents txtFinalQ As TextBox
    Friend WithEvents txtFinalTopic As TextBox
    Friend WithEvents lblFinalTopic As Label
    Friend WithEvents cboOpen As ComboBox
    Friend WithEvents lblSaved As Label
    Friend WithEvents btnSave As Button
End Class
