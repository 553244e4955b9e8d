<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlay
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
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape36 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape35 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape34 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape33 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape32 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape31 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape30 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape29 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape28 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape27 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape26 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape25 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape24 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape23 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape22 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape21 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape20 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape19 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape18 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape17 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape16 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.lblCat2 = New System.Windows.Forms.Label()
        Me.lblCat4 = New System.Windows.Forms.Label()
        Me.lblCat1 = New System.Windows.Forms.Label()
        Me.lblCat5 = New System.Windows.Forms.Label()
        Me.lblCat3 = New System.Windows.Forms.Label()
        Me.lblCat6 = New System.Windows.Forms.Label()
        Me.lbl1100 = New System.Windows.Forms.Label()
        Me.lbl1200 = New System.Windows.Forms.Label()
        Me.lbl1300 = New System.Windows.Forms.Label()
        Me.lbl1400 = New System.Windows.Forms.Label()
        Me.lbl1500 = New System.Windows.Forms.Label()
        Me.lbl2500 = New System.Windows.Forms.Label()
        Me.lbl2400 = New System.Windows.Forms.Label()
        Me.lbl2300 = New System.Windows.Forms.Label()
        Me.lbl2200 = New System.Windows.Forms.Label()
        Me.lbl2100 = New System.Windows.Forms.Label()
        Me.lbl3500 = New System.Windows.Forms.Label()
        Me.lbl3400 = New System.Windows.Forms.Label()
        Me.lbl3300 = New System.Windows.Forms.Label()
        Me.lbl3200 = New System.Windows.Forms.Label()
        Me.lbl3100 = New System.Windows.Forms.Label()
        Me.lbl4500 = New System.Windows.Forms.Label()
        Me.lbl4400 = New System.Windows.Forms.Label()
        Me.lbl4300 = New System.Windows.Forms.Label()
        Me.lbl4200 = New System.Windows.Forms.Label()
        Me.lbl4100 = New System.Windows.Forms.Label()
        Me.lbl5500 = New System.Windows.Forms.Label()
        Me.lbl5400 = New System.Windows.Forms.Label()
        Me.lbl5300 = New System.Windows.Forms.Label()
        Me.lbl5200 = New System.Windows.Forms.Label()
        Me.lbl5100 = New System.Windows.Forms.Label()
        Me.lbl6500 = New System.Windows.Forms.Label()
        Me.lbl6400 = New System.Windows.Forms.Label()
        Me.lbl6300 = New System.Windows.Forms.Label()
        Me.lbl6200 = New System.Windows.Forms.Label()
        Me.lbl6100 = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblP3Score = New System.Windows.Forms.Label()
        Me.lblP1 = New System.Windows.Forms.Label()
        Me.lblP2 = New System.Windows.Forms.Label()
        Me.lblP3 = New System.Windows.Forms.Label()
        Me.lblP1Score = New System.Windows.Forms.Label()
        Me.lblP2Score = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape36, Me.RectangleShape35, Me.RectangleShape34, Me.RectangleShape33, Me.RectangleShape32, Me.RectangleShape31, Me.RectangleShape30, Me.RectangleShape29, Me.RectangleShape28, Me.RectangleShape27, Me.RectangleShape26, Me.RectangleShape25, Me.RectangleShape24, Me.RectangleShape23, Me.RectangleShape22, Me.RectangleShape21, Me.RectangleShape20, Me.RectangleShape19, Me.RectangleShape18, Me.RectangleShape17, Me.RectangleShape16, Me.RectangleShape15, Me.RectangleShape14, Me.RectangleShape13, Me.RectangleShape12, Me.RectangleShape11, Me.RectangleShape10, Me.RectangleShape9, Me.RectangleShape8, Me.RectangleShape7, Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1050, 786)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape36
        '
        Me.RectangleShape36.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape36.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape36.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape36.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape36.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape36.Location = New System.Drawing.Point(863, 586)
        Me.RectangleShape36.Name = "RectangleShape36"
        Me.RectangleShape36.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape35
        '
        Me.RectangleShape35.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape35.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape35.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape35.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape35.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape35.Location = New System.Drawing.Point(863, 478)
        Me.RectangleShape35.Name = "RectangleShape35"
        Me.RectangleShape35.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape34
        '
        Me.RectangleShape34.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape34.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape34.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape34.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape34.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape34.Location = New System.Drawing.Point(863, 372)
        Me.RectangleShape34.Name = "RectangleShape34"
        Me.RectangleShape34.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape33
        '
        Me.RectangleShape33.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape33.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape33.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape33.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape33.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape33.Location = New System.Drawing.Point(863, 261)
        Me.RectangleShape33.Name = "RectangleShape33"
        Me.RectangleShape33.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape32
        '
        Me.RectangleShape32.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape32.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape32.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape32.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape32.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape32.Location = New System.Drawing.Point(863, 152)
        Me.RectangleShape32.Name = "RectangleShape32"
        Me.RectangleShape32.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape31
        '
        Me.RectangleShape31.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape31.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape31.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape31.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape31.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape31.Location = New System.Drawing.Point(700, 586)
        Me.RectangleShape31.Name = "RectangleShape31"
        Me.RectangleShape31.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape30
        '
        Me.RectangleShape30.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape30.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape30.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape30.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape30.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape30.Location = New System.Drawing.Point(700, 478)
        Me.RectangleShape30.Name = "RectangleShape30"
        Me.RectangleShape30.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape29
        '
        Me.RectangleShape29.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape29.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape29.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape29.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape29.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape29.Location = New System.Drawing.Point(700, 372)
        Me.RectangleShape29.Name = "RectangleShape29"
        Me.RectangleShape29.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape28
        '
        Me.RectangleShape28.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape28.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape28.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape28.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape28.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape28.Location = New System.Drawing.Point(700, 261)
        Me.RectangleShape28.Name = "RectangleShape28"
        Me.RectangleShape28.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape27
        '
        Me.RectangleShape27.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape27.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape27.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape27.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape27.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape27.Location = New System.Drawing.Point(700, 152)
        Me.RectangleShape27.Name = "RectangleShape27"
        Me.RectangleShape27.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape26
        '
        Me.RectangleShape26.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape26.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape26.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape26.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape26.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape26.Location = New System.Drawing.Point(535, 586)
        Me.RectangleShape26.Name = "RectangleShape26"
        Me.RectangleShape26.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape25
        '
        Me.RectangleShape25.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape25.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape25.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape25.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape25.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape25.Location = New System.Drawing.Point(535, 478)
        Me.RectangleShape25.Name = "RectangleShape25"
        Me.RectangleShape25.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape24
        '
        Me.RectangleShape24.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape24.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape24.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape24.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape24.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape24.Location = New System.Drawing.Point(535, 372)
        Me.RectangleShape24.Name = "RectangleShape24"
        Me.RectangleShape24.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape23
        '
        Me.RectangleShape23.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape23.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape23.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape23.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape23.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape23.Location = New System.Drawing.Point(535, 261)
        Me.RectangleShape23.Name = "RectangleShape23"
        Me.RectangleShape23.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape22
        '
        Me.RectangleShape22.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape22.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape22.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape22.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape22.Location = New System.Drawing.Point(535, 152)
        Me.RectangleShape22.Name = "RectangleShape22"
        Me.RectangleShape22.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape21
        '
        Me.RectangleShape21.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape21.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape21.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape21.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape21.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape21.Location = New System.Drawing.Point(369, 586)
        Me.RectangleShape21.Name = "RectangleShape21"
        Me.RectangleShape21.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape20
        '
        Me.RectangleShape20.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape20.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape20.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape20.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape20.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape20.Location = New System.Drawing.Point(369, 478)
        Me.RectangleShape20.Name = "RectangleShape20"
        Me.RectangleShape20.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape19
        '
        Me.RectangleShape19.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape19.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape19.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape19.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape19.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape19.Location = New System.Drawing.Point(369, 372)
        Me.RectangleShape19.Name = "RectangleShape19"
        Me.RectangleShape19.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape18
        '
        Me.RectangleShape18.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape18.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape18.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape18.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape18.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape18.Location = New System.Drawing.Point(369, 261)
        Me.RectangleShape18.Name = "RectangleShape18"
        Me.RectangleShape18.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape17
        '
        Me.RectangleShape17.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape17.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape17.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape17.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape17.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape17.Location = New System.Drawing.Point(369, 152)
        Me.RectangleShape17.Name = "RectangleShape17"
        Me.RectangleShape17.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape16
        '
        Me.RectangleShape16.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape16.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape16.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape16.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape16.Location = New System.Drawing.Point(206, 586)
        Me.RectangleShape16.Name = "RectangleShape16"
        Me.RectangleShape16.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape15
        '
        Me.RectangleShape15.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape15.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape15.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape15.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape15.Location = New System.Drawing.Point(206, 478)
        Me.RectangleShape15.Name = "RectangleShape15"
        Me.RectangleShape15.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape14
        '
        Me.RectangleShape14.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape14.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape14.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape14.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape14.Location = New System.Drawing.Point(206, 372)
        Me.RectangleShape14.Name = "RectangleShape14"
        Me.RectangleShape14.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape13
        '
        Me.RectangleShape13.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape13.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape13.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape13.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape13.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape13.Location = New System.Drawing.Point(206, 261)
        Me.RectangleShape13.Name = "RectangleShape13"
        Me.RectangleShape13.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape12.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape12.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape12.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape12.Location = New System.Drawing.Point(206, 152)
        Me.RectangleShape12.Name = "RectangleShape12"
        Me.RectangleShape12.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape11.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape11.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape11.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape11.Location = New System.Drawing.Point(39, 152)
        Me.RectangleShape11.Name = "RectangleShape11"
        Me.RectangleShape11.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape10.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape10.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape10.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape10.Location = New System.Drawing.Point(39, 261)
        Me.RectangleShape10.Name = "RectangleShape10"
        Me.RectangleShape10.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape9.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape9.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape9.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape9.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape9.Location = New System.Drawing.Point(39, 372)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape8.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape8.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape8.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape8.Location = New System.Drawing.Point(39, 478)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape7.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape7.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape7.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape7.Location = New System.Drawing.Point(39, 586)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape6.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape6.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape6.Location = New System.Drawing.Point(206, 19)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape5.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape5.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape5.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape5.Location = New System.Drawing.Point(369, 19)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape4.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape4.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape4.Location = New System.Drawing.Point(535, 19)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape3.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape3.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape3.Location = New System.Drawing.Point(700, 19)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape2.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape2.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape2.Location = New System.Drawing.Point(863, 19)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(143, 88)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape1.FillColor = System.Drawing.Color.Navy
        Me.RectangleShape1.FillGradientColor = System.Drawing.Color.Navy
        Me.RectangleShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape1.Location = New System.Drawing.Point(39, 19)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(143, 88)
        '
        'lblCat2
        '
        Me.lblCat2.BackColor = System.Drawing.Color.Navy
        Me.lblCat2.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat2.ForeColor = System.Drawing.Color.Yellow
        Me.lblCat2.Location = New System.Drawing.Point(206, 19)
        Me.lblCat2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCat2.Name = "lblCat2"
        Me.lblCat2.Size = New System.Drawing.Size(144, 89)
        Me.lblCat2.TabIndex = 1
        Me.lblCat2.Text = "Cat2"
        Me.lblCat2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCat4
        '
        Me.lblCat4.BackColor = System.Drawing.Color.Navy
        Me.lblCat4.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat4.ForeColor = System.Drawing.Color.Yellow
        Me.lblCat4.Location = New System.Drawing.Point(535, 19)
        Me.lblCat4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCat4.Name = "lblCat4"
        Me.lblCat4.Size = New System.Drawing.Size(144, 89)
        Me.lblCat4.TabIndex = 2
        Me.lblCat4.Text = "Cat4"
        Me.lblCat4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCat1
        '
        Me.lblCat1.BackColor = System.Drawing.Color.Navy
        Me.lblCat1.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat1.ForeColor = System.Drawing.Color.Yellow
        Me.lblCat1.Location = New System.Drawing.Point(39, 19)
        Me.lblCat1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCat1.Name = "lblCat1"
        Me.lblCat1.Size = New System.Drawing.Size(144, 89)
        Me.lblCat1.TabIndex = 3
        Me.lblCat1.Text = "Cat1"
        Me.lblCat1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCat5
        '
        Me.lblCat5.BackColor = System.Drawing.Color.Navy
        Me.lblCat5.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat5.ForeColor = System.Drawing.Color.Yellow
        Me.lblCat5.Location = New System.Drawing.Point(700, 19)
        Me.lblCat5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCat5.Name = "lblCat5"
        Me.lblCat5.Size = New System.Drawing.Size(144, 89)
        Me.lblCat5.TabIndex = 4
        Me.lblCat5.Text = "Cat5"
        Me.lblCat5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCat3
        '
        Me.lblCat3.BackColor = System.Drawing.Color.Navy
        Me.lblCat3.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat3.ForeColor = System.Drawing.Color.Yellow
        Me.lblCat3.Location = New System.Drawing.Point(369, 19)
        Me.lblCat3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCat3.Name = "lblCat3"
        Me.lblCat3.Size = New System.Drawing.Size(144, 89)
        Me.lblCat3.TabIndex = 5
        Me.lblCat3.Text = "Cat3"
        Me.lblCat3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCat6
        '
        Me.lblCat6.BackColor = System.Drawing.Color.Navy
        Me.lblCat6.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat6.ForeColor = System.Drawing.Color.Yellow
        Me.lblCat6.Location = New System.Drawing.Point(863, 19)
        Me.lblCat6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCat6.Name = "lblCat6"
        Me.lblCat6.Size = New System.Drawing.Size(144, 89)
        Me.lblCat6.TabIndex = 6
        Me.lblCat6.Text = "Cat6"
        Me.lblCat6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1100
        '
        Me.lbl1100.AutoSize = True
        Me.lbl1100.BackColor = System.Drawing.Color.Navy
        Me.lbl1100.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1100.ForeColor = System.Drawing.Color.Yellow
        Me.lbl1100.Location = New System.Drawing.Point(66, 176)
        Me.lbl1100.Name = "lbl1100"
        Me.lbl1100.Size = New System.Drawing.Size(81, 39)
        Me.lbl1100.TabIndex = 7
        Me.lbl1100.Text = "$100"
        '
        'lbl1200
        '
        Me.lbl1200.AutoSize = True
        Me.lbl1200.BackColor = System.Drawing.Color.Navy
        Me.lbl1200.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1200.ForeColor = System.Drawing.Color.Yellow
        Me.lbl1200.Location = New System.Drawing.Point(66, 284)
        Me.lbl1200.Name = "lbl1200"
        Me.lbl1200.Size = New System.Drawing.Size(85, 39)
        Me.lbl1200.TabIndex = 8
        Me.lbl1200.Text = "$200"
        '
        'lbl1300
        '
        Me.lbl1300.AutoSize = True
        Me.lbl1300.BackColor = System.Drawing.Color.Navy
        Me.lbl1300.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1300.ForeColor = System.Drawing.Color.Yellow
        Me.lbl1300.Location = New System.Drawing.Point(66, 397)
        Me.lbl1300.Name = "lbl1300"
        Me.lbl1300.Size = New System.Drawing.Size(86, 39)
        Me.lbl1300.TabIndex = 9
        Me.lbl1300.Text = "$300"
        '
        'lbl1400
        '
        Me.lbl1400.AutoSize = True
        Me.lbl1400.BackColor = System.Drawing.Color.Navy
        Me.lbl1400.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1400.ForeColor = System.Drawing.Color.Yellow
        Me.lbl1400.Location = New System.Drawing.Point(66, 502)
        Me.lbl1400.Name = "lbl1400"
        Me.lbl1400.Size = New System.Drawing.Size(85, 39)
        Me.lbl1400.TabIndex = 10
        Me.lbl1400.Text = "$400"
        '
        'lbl1500
        '
        Me.lbl1500.AutoSize = True
        Me.lbl1500.BackColor = System.Drawing.Color.Navy
        Me.lbl1500.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1500.ForeColor = System.Drawing.Color.Yellow
        Me.lbl1500.Location = New System.Drawing.Point(66, 612)
        Me.lbl1500.Name = "lbl1500"
        Me.lbl1500.Size = New System.Drawing.Size(86, 39)
        Me.lbl1500.TabIndex = 11
        Me.lbl1500.Text = "$500"
        '
        'lbl2500
        '
        Me.lbl2500.AutoSize = True
        Me.lbl2500.BackColor = System.Drawing.Color.Navy
        Me.lbl2500.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2500.ForeColor = System.Drawing.Color.Yellow
        Me.lbl2500.Location = New System.Drawing.Point(237, 612)
        Me.lbl2500.Name = "lbl2500"
        Me.lbl2500.Size = New System.Drawing.Size(86, 39)
        Me.lbl2500.TabIndex = 16
        Me.lbl2500.Text = "$500"
        '
        'lbl2400
        '
        Me.lbl2400.AutoSize = True
        Me.lbl2400.BackColor = System.Drawing.Color.Navy
        Me.lbl2400.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2400.ForeColor = System.Drawing.Color.Yellow
        Me.lbl2400.Location = New System.Drawing.Point(237, 502)
        Me.lbl2400.Name = "lbl2400"
        Me.lbl2400.Size = New System.Drawing.Size(85, 39)
        Me.lbl2400.TabIndex = 15
        Me.lbl2400.Text = "$400"
        '
        'lbl2300
        '
        Me.lbl2300.AutoSize = True
        Me.lbl2300.BackColor = System.Drawing.Color.Navy
        Me.lbl2300.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2300.ForeColor = System.Drawing.Color.Yellow
        Me.lbl2300.Location = New System.Drawing.Point(237, 397)
        Me.lbl2300.Name = "lbl2300"
        Me.lbl2300.Size = New System.Drawing.Size(86, 39)
        Me.lbl2300.TabIndex = 14
        Me.lbl2300.Text = "$300"
        '
        'lbl2200
        '
        Me.lbl2200.AutoSize = True
        Me.lbl2200.BackColor = System.Drawing.Color.Navy
        Me.lbl2200.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2200.ForeColor = System.Drawing.Color.Yellow
        Me.lbl2200.Location = New System.Drawing.Point(237, 284)
        Me.lbl2200.Name = "lbl2200"
        Me.lbl2200.Size = New System.Drawing.Size(85, 39)
        Me.lbl2200.TabIndex = 13
        Me.lbl2200.Text = "$200"
        '
        'lbl2100
        '
        Me.lbl2100.AutoSize = True
        Me.lbl2100.BackColor = System.Drawing.Color.Navy
        Me.lbl2100.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2100.ForeColor = System.Drawing.Color.Yellow
        Me.lbl2100.Location = New System.Drawing.Point(237, 176)
        Me.lbl2100.Name = "lbl2100"
        Me.lbl2100.Size = New System.Drawing.Size(81, 39)
        Me.lbl2100.TabIndex = 12
        Me.lbl2100.Text = "$100"
        '
        'lbl3500
        '
        Me.lbl3500.AutoSize = True
        Me.lbl3500.BackColor = System.Drawing.Color.Navy
        Me.lbl3500.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3500.ForeColor = System.Drawing.Color.Yellow
        Me.lbl3500.Location = New System.Drawing.Point(399, 612)
        Me.lbl3500.Name = "lbl3500"
        Me.lbl3500.Size = New System.Drawing.Size(86, 39)
        Me.lbl3500.TabIndex = 21
        Me.lbl3500.Text = "$500"
        '
        'lbl3400
        '
        Me.lbl3400.AutoSize = True
        Me.lbl3400.BackColor = System.Drawing.Color.Navy
        Me.lbl3400.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3400.ForeColor = System.Drawing.Color.Yellow
        Me.lbl3400.Location = New System.Drawing.Point(399, 502)
        Me.lbl3400.Name = "lbl3400"
        Me.lbl3400.Size = New System.Drawing.Size(85, 39)
        Me.lbl3400.TabIndex = 20
        Me.lbl3400.Text = "$400"
        '
        'lbl3300
        '
        Me.lbl3300.AutoSize = True
        Me.lbl3300.BackColor = System.Drawing.Color.Navy
        Me.lbl3300.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3300.ForeColor = System.Drawing.Color.Yellow
        Me.lbl3300.Location = New System.Drawing.Point(399, 397)
        Me.lbl3300.Name = "lbl3300"
        Me.lbl3300.Size = New System.Drawing.Size(86, 39)
        Me.lbl3300.TabIndex = 19
        Me.lbl3300.Text = "$300"
        '
        'lbl3200
        '
        Me.lbl3200.AutoSize = True
        Me.lbl3200.BackColor = System.Drawing.Color.Navy
        Me.lbl3200.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3200.ForeColor = System.Drawing.Color.Yellow
        Me.lbl3200.Location = New System.Drawing.Point(399, 284)
        Me.lbl3200.Name = "lbl3200"
        Me.lbl3200.Size = New System.Drawing.Size(85, 39)
        Me.lbl3200.TabIndex = 18
        Me.lbl3200.Text = "$200"
        '
        'lbl3100
        '
        Me.lbl3100.AutoSize = True
        Me.lbl3100.BackColor = System.Drawing.Color.Navy
        Me.lbl3100.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3100.ForeColor = System.Drawing.Color.Yellow
        Me.lbl3100.Location = New System.Drawing.Point(399, 176)
        Me.lbl3100.Name = "lbl3100"
        Me.lbl3100.Size = New System.Drawing.Size(81, 39)
        Me.lbl3100.TabIndex = 17
        Me.lbl3100.Text = "$100"
        '
        'lbl4500
        '
        Me.lbl4500.AutoSize = True
        Me.lbl4500.BackColor = System.Drawing.Color.Navy
        Me.lbl4500.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4500.ForeColor = System.Drawing.Color.Yellow
        Me.lbl4500.Location = New System.Drawing.Point(564, 609)
        Me.lbl4500.Name = "lbl4500"
        Me.lbl4500.Size = New System.Drawing.Size(86, 39)
        Me.lbl4500.TabIndex = 26
        Me.lbl4500.Text = "$500"
        '
        'lbl4400
        '
        Me.lbl4400.AutoSize = True
        Me.lbl4400.BackColor = System.Drawing.Color.Navy
        Me.lbl4400.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4400.ForeColor = System.Drawing.Color.Yellow
        Me.lbl4400.Location = New System.Drawing.Point(564, 499)
        Me.lbl4400.Name = "lbl4400"
        Me.lbl4400.Size = New System.Drawing.Size(85, 39)
        Me.lbl4400.TabIndex = 25
        Me.lbl4400.Text = "$400"
        '
        'lbl4300
        '
        Me.lbl4300.AutoSize = True
        Me.lbl4300.BackColor = System.Drawing.Color.Navy
        Me.lbl4300.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4300.ForeColor = System.Drawing.Color.Yellow
        Me.lbl4300.Location = New System.Drawing.Point(564, 394)
        Me.lbl4300.Name = "lbl4300"
        Me.lbl4300.Size = New System.Drawing.Size(86, 39)
        Me.lbl4300.TabIndex = 24
        Me.lbl4300.Text = "$300"
        '
        'lbl4200
        '
        Me.lbl4200.AutoSize = True
        Me.lbl4200.BackColor = System.Drawing.Color.Navy
        Me.lbl4200.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4200.ForeColor = System.Drawing.Color.Yellow
        Me.lbl4200.Location = New System.Drawing.Point(564, 281)
        Me.lbl4200.Name = "lbl4200"
        Me.lbl4200.Size = New System.Drawing.Size(85, 39)
        Me.lbl4200.TabIndex = 23
        Me.lbl4200.Text = "$200"
        '
        'lbl4100
        '
        Me.lbl4100.AutoSize = True
        Me.lbl4100.BackColor = System.Drawing.Color.Navy
        Me.lbl4100.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4100.ForeColor = System.Drawing.Color.Yellow
        Me.lbl4100.Location = New System.Drawing.Point(564, 173)
        Me.lbl4100.Name = "lbl4100"
        Me.lbl4100.Size = New System.Drawing.Size(81, 39)
        Me.lbl4100.TabIndex = 22
        Me.lbl4100.Text = "$100"
        '
        'lbl5500
        '
        Me.lbl5500.AutoSize = True
        Me.lbl5500.BackColor = System.Drawing.Color.Navy
        Me.lbl5500.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5500.ForeColor = System.Drawing.Color.Yellow
        Me.lbl5500.Location = New System.Drawing.Point(732, 609)
        Me.lbl5500.Name = "lbl5500"
        Me.lbl5500.Size = New System.Drawing.Size(86, 39)
        Me.lbl5500.TabIndex = 31
        Me.lbl5500.Text = "$500"
        '
        'lbl5400
        '
        Me.lbl5400.AutoSize = True
        Me.lbl5400.BackColor = System.Drawing.Color.Navy
        Me.lbl5400.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5400.ForeColor = System.Drawing.Color.Yellow
        Me.lbl5400.Location = New System.Drawing.Point(732, 499)
        Me.lbl5400.Name = "lbl5400"
        Me.lbl5400.Size = New System.Drawing.Size(85, 39)
        Me.lbl5400.TabIndex = 30
        Me.lbl5400.Text = "$400"
        '
        'lbl5300
        '
        Me.lbl5300.AutoSize = True
        Me.lbl5300.BackColor = System.Drawing.Color.Navy
        Me.lbl5300.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5300.ForeColor = System.Drawing.Color.Yellow
        Me.lbl5300.Location = New System.Drawing.Point(732, 394)
        Me.lbl5300.Name = "lbl5300"
        Me.lbl5300.Size = New System.Drawing.Size(86, 39)
        Me.lbl5300.TabIndex = 29
        Me.lbl5300.Text = "$300"
        '
        'lbl5200
        '
        Me.lbl5200.AutoSize = True
        Me.lbl5200.BackColor = System.Drawing.Color.Navy
        Me.lbl5200.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5200.ForeColor = System.Drawing.Color.Yellow
        Me.lbl5200.Location = New System.Drawing.Point(732, 281)
        Me.lbl5200.Name = "lbl5200"
        Me.lbl5200.Size = New System.Drawing.Size(85, 39)
        Me.lbl5200.TabIndex = 28
        Me.lbl5200.Text = "$200"
        '
        'lbl5100
        '
        Me.lbl5100.AutoSize = True
        Me.lbl5100.BackColor = System.Drawing.Color.Navy
        Me.lbl5100.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5100.ForeColor = System.Drawing.Color.Yellow
        Me.lbl5100.Location = New System.Drawing.Point(732, 173)
        Me.lbl5100.Name = "lbl5100"
        Me.lbl5100.Size = New System.Drawing.Size(81, 39)
        Me.lbl5100.TabIndex = 27
        Me.lbl5100.Text = "$100"
        '
        'lbl6500
        '
        Me.lbl6500.AutoSize = True
        Me.lbl6500.BackColor = System.Drawing.Color.Navy
        Me.lbl6500.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6500.ForeColor = System.Drawing.Color.Yellow
        Me.lbl6500.Location = New System.Drawing.Point(890, 608)
        Me.lbl6500.Name = "lbl6500"
        Me.lbl6500.Size = New System.Drawing.Size(86, 39)
        Me.lbl6500.TabIndex = 36
        Me.lbl6500.Text = "$500"
        '
        'lbl6400
        '
        Me.lbl6400.AutoSize = True
        Me.lbl6400.BackColor = System.Drawing.Color.Navy
        Me.lbl6400.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6400.ForeColor = System.Drawing.Color.Yellow
        Me.lbl6400.Location = New System.Drawing.Point(890, 498)
        Me.lbl6400.Name = "lbl6400"
        Me.lbl6400.Size = New System.Drawing.Size(85, 39)
        Me.lbl6400.TabIndex = 35
        Me.lbl6400.Text = "$400"
        '
        'lbl6300
        '
        Me.lbl6300.AutoSize = True
        Me.lbl6300.BackColor = System.Drawing.Color.Navy
        Me.lbl6300.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6300.ForeColor = System.Drawing.Color.Yellow
        Me.lbl6300.Location = New System.Drawing.Point(890, 393)
        Me.lbl6300.Name = "lbl6300"
        Me.lbl6300.Size = New System.Drawing.Size(86, 39)
        Me.lbl6300.TabIndex = 34
        Me.lbl6300.Text = "$300"
        '
        'lbl6200
        '
        Me.lbl6200.AutoSize = True
        Me.lbl6200.BackColor = System.Drawing.Color.Navy
        Me.lbl6200.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6200.ForeColor = System.Drawing.Color.Yellow
        Me.lbl6200.Location = New System.Drawing.Point(890, 280)
        Me.lbl6200.Name = "lbl6200"
        Me.lbl6200.Size = New System.Drawing.Size(85, 39)
        Me.lbl6200.TabIndex = 33
        Me.lbl6200.Text = "$200"
        '
        'lbl6100
        '
        Me.lbl6100.AutoSize = True
        Me.lbl6100.BackColor = System.Drawing.Color.Navy
        Me.lbl6100.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6100.ForeColor = System.Drawing.Color.Yellow
        Me.lbl6100.Location = New System.Drawing.Point(890, 172)
        Me.lbl6100.Name = "lbl6100"
        Me.lbl6100.Size = New System.Drawing.Size(81, 39)
        Me.lbl6100.TabIndex = 32
        Me.lbl6100.Text = "$100"
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(972, 760)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 0
        Me.btnExit.TabStop = False
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblP3Score
        '
        Me.lblP3Score.AutoSize = True
        Me.lblP3Score.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP3Score.Location = New System.Drawing.Point(650, 729)
        Me.lblP3Score.Name = "lblP3Score"
        Me.lblP3Score.Size = New System.Drawing.Size(65, 26)
        Me.lblP3Score.TabIndex = 38
        Me.lblP3Score.Text = "$0.00"
        '
        'lblP1
        '
        Me.lblP1.AutoSize = True
        Me.lblP1.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP1.Location = New System.Drawing.Point(232, 703)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.Size = New System.Drawing.Size(120, 26)
        Me.lblP1.TabIndex = 39
        Me.lblP1.Text = "Player 1 (A):"
        '
        'lblP2
        '
        Me.lblP2.AutoSize = True
        Me.lblP2.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP2.Location = New System.Drawing.Point(456, 703)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Size = New System.Drawing.Size(123, 26)
        Me.lblP2.TabIndex = 40
        Me.lblP2.Text = "Player 2 (G):"
        '
        'lblP3
        '
        Me.lblP3.AutoSize = True
        Me.lblP3.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP3.Location = New System.Drawing.Point(650, 703)
        Me.lblP3.Name = "lblP3"
        Me.lblP3.Size = New System.Drawing.Size(120, 26)
        Me.lblP3.TabIndex = 41
        Me.lblP3.Text = "Player 3 (L):"
        '
        'lblP1Score
        '
        Me.lblP1Score.AutoSize = True
        Me.lblP1Score.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP1Score.Location = New System.Drawing.Point(232, 729)
        Me.lblP1Score.Name = "lblP1Score"
        Me.lblP1Score.Size = New System.Drawing.Size(65, 26)
        Me.lblP1Score.TabIndex = 42
        Me.lblP1Score.Text = "$0.00"
        '
        'lblP2Score
        '
        Me.lblP2Score.AutoSize = True
        Me.lblP2Score.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP2Score.Location = New System.Drawing.Point(456, 729)
        Me.lblP2Score.Name = "lblP2Score"
        Me.lblP2Score.Size = New System.Drawing.Size(65, 26)
        Me.lblP2Score.TabIndex = 43
        Me.lblP2Score.Text = "$0.00"
        '
        'frmPlay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1050, 786)
        Me.Controls.Add(Me.lblP2Score)
        Me.Controls.Add(Me.lblP1Score)
        Me.Controls.Add(Me.lblP3)
        Me.Controls.Add(Me.lblP2)
        Me.Controls.Add(Me.lblP1)
        Me.Controls.Add(Me.lblP3Score)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lbl6500)
        Me.Controls.Add(Me.lbl6400)
        Me.Controls.Add(Me.lbl6300)
        Me.Controls.Add(Me.lbl6200)
        Me.Controls.Add(Me.lbl6100)
        Me.Controls.Add(Me.lbl5500)
        Me.Controls.Add(Me.lbl5400)
        Me.Controls.Add(Me.lbl5300)
        Me.Controls.Add(Me.lbl5200)
        Me.Controls.Add(Me.lbl5100)
        Me.Controls.Add(Me.lbl4500)
        Me.Controls.Add(Me.lbl4400)
        Me.Controls.Add(Me.lbl4300)
        Me.Controls.Add(Me.lbl4200)
        Me.Controls.Add(Me.lbl4100)
        Me.Controls.Add(Me.lbl3500)
        Me.Controls.Add(Me.lbl3400)
        Me.Controls.Add(Me.lbl3300)
        Me.Controls.Add(Me.lbl3200)
        Me.Controls.Add(Me.lbl3100)
        Me.Controls.Add(Me.lbl2500)
        Me.Controls.Add(Me.lbl2400)
        Me.Controls.Add(Me.lbl2300)
        Me.Controls.Add(Me.lbl2200)
        Me.Controls.Add(Me.lbl2100)
        Me.Controls.Add(Me.lbl1500)
        Me.Controls.Add(Me.lbl1400)
        Me.Controls.Add(Me.lbl1300)
        Me.Controls.Add(Me.lbl1200)
        Me.Controls.Add(Me.lbl1100)
        Me.Controls.Add(Me.lblCat6)
        Me.Controls.Add(Me.lblCat3)
        Me.Controls.Add(Me.lblCat5)
        Me.Controls.Add(Me.lblCat1)
        Me.Controls.Add(Me.lblCat4)
        Me.Controls.Add(Me.lblCat2)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximumSize = New System.Drawing.Size(1066, 825)
        Me.MinimumSize = New System.Drawing.Size(1066, 825)
        Me.Name = "frmPlay"
        Me.Text = "Jeopardy"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents lblCat2 As Label
    Friend WithEvents lblCat4 As Label
    Friend WithEvents lblCat1 As Label
    Friend WithEvents lblCat5 As Label
    Friend WithEvents lblCat3 As Label
    Friend WithEvents lblCat6 As Label
    Friend WithEvents RectangleShape36 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape35 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape34 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape33 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape32 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape31 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape30 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape29 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape28 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape27 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape26 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape25 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape24 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape23 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape22 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape21 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape20 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape19 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape18 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape17 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape16 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape14 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape13 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape12 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents lbl1100 As Label
    Friend WithEvents lbl1200 As Label
    Friend WithEvents lbl1300 As Label
    Friend WithEvents lbl1400 As Label
    Friend WithEvents lbl1500 As Label
    Friend WithEvents lbl2500 As Label
    Friend WithEvents lbl2400 As Label
    Friend WithEvents lbl2300 As Label
    Friend WithEvents lbl2200 As Label
    Friend WithEvents lbl2100 As Label
    Friend WithEvents lbl3500 As Label
    Friend WithEvents lbl3400 As Label
    Friend WithEvents lbl3300 As Label
    Friend WithEvents lbl3200 As Label
    Friend WithEvents lbl3100 As Label
    Friend WithEvents lbl4500 As Label
    Friend WithEvents lbl4400 As Label
    Friend WithEvents lbl4300 As Label
    Friend WithEvents lbl4200 As Label
    Friend WithEvents lbl4100 As Label
    Friend WithEvents lbl5500 As Label
    Friend WithEvents lbl5400 As Label
    Friend WithEvents lbl5300 As Label
    Friend WithEvents lbl5200 As Label
    Friend WithEvents lbl5100 As Label
    Friend WithEvents lbl6500 As Label
    Friend WithEvents lbl6400 As Label
    Friend WithEvents lbl6300 As Label
    Friend WithEvents lbl6200 As Label
    Friend WithEvents lbl6100 As Label
    Friend WithEvents btnExit As Button
    Friend WithEvents lblP3Score As Label
    Friend WithEvents lblP1 As Label
    Friend WithEvents lblP2 As Label
    Friend WithEvents lblP3 As Label
    Friend WithEvents lblP1Score As Label
    Friend WithEvents lblP2Score As Label
End Class
