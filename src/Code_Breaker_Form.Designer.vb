Partial Class Code_Breaker_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Code_Breaker_Form))
        Me.Restart = New System.Windows.Forms.Button
        Me.GiveUp = New System.Windows.Forms.Button
        Me.TryIt = New System.Windows.Forms.Button
        Me.Finish = New System.Windows.Forms.Button
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Code1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Colour9 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Colour8 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Colour7 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Colour6 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Colour5 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Colour4 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Colour3 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Colour2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Colour1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.SelectedColour = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess4 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess3 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Code3 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Code4 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Code2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Indicator41 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator42 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator44 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator43 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess43 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess44 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess42 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess41 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess31 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess32 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess34 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess33 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator33 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator34 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator32 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator31 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator11 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator12 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator14 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator13 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess13 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess14 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess12 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess11 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess21 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess22 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess24 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess23 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator23 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator24 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator22 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator21 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator81 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator82 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator84 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator83 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess83 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess84 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess82 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess81 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess71 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess72 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess74 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess73 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator73 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator74 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator72 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator71 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator51 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator52 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator54 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator53 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess53 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess54 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess52 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess51 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess61 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess62 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess64 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess63 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator63 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator64 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator62 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator61 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator101 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator102 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator104 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator103 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess103 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess104 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess102 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess101 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess91 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess92 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess94 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess93 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator93 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator94 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator92 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator91 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator111 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator112 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator114 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator113 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess113 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess114 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess112 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess111 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess121 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess122 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess124 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Guess123 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator123 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator124 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator122 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Indicator121 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape16 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape17 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape18 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape19 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape20 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape21 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape22 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape23 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape24 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape25 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape26 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape27 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape28 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape29 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape30 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Message = New System.Windows.Forms.Label
        Me.Instructions = New System.Windows.Forms.Button
        Me.PlayModeBox = New System.Windows.Forms.GroupBox
        Me.Fiendish = New System.Windows.Forms.RadioButton
        Me.Difficult = New System.Windows.Forms.RadioButton
        Me.Easy = New System.Windows.Forms.RadioButton
        Me.Start = New System.Windows.Forms.Button
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.ModeMessage = New System.Windows.Forms.Label
        Me.SPB = New SmoothProgressBar.SmoothProgressBar
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Picture = New System.Windows.Forms.PictureBox
        Me.PlayModeBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Restart
        '
        Me.Restart.BackColor = System.Drawing.SystemColors.Control
        Me.Restart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Restart.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Restart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Restart.Location = New System.Drawing.Point(267, 424)
        Me.Restart.Name = "Restart"
        Me.Restart.Size = New System.Drawing.Size(89, 23)
        Me.Restart.TabIndex = 4
        Me.Restart.Text = "Play Again?"
        Me.Restart.UseVisualStyleBackColor = False
        '
        'GiveUp
        '
        Me.GiveUp.BackColor = System.Drawing.SystemColors.Control
        Me.GiveUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GiveUp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.GiveUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiveUp.Location = New System.Drawing.Point(267, 354)
        Me.GiveUp.Name = "GiveUp"
        Me.GiveUp.Size = New System.Drawing.Size(89, 23)
        Me.GiveUp.TabIndex = 2
        Me.GiveUp.Text = "Give Up?"
        Me.GiveUp.UseVisualStyleBackColor = False
        '
        'TryIt
        '
        Me.TryIt.BackColor = System.Drawing.SystemColors.Control
        Me.TryIt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TryIt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TryIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TryIt.Location = New System.Drawing.Point(267, 459)
        Me.TryIt.Name = "TryIt"
        Me.TryIt.Size = New System.Drawing.Size(89, 23)
        Me.TryIt.TabIndex = 5
        Me.TryIt.Text = "Test Guess!"
        Me.TryIt.UseVisualStyleBackColor = False
        '
        'Finish
        '
        Me.Finish.BackColor = System.Drawing.SystemColors.Control
        Me.Finish.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Finish.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Finish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Finish.Location = New System.Drawing.Point(267, 389)
        Me.Finish.Name = "Finish"
        Me.Finish.Size = New System.Drawing.Size(89, 23)
        Me.Finish.TabIndex = 3
        Me.Finish.Text = "Finish"
        Me.Finish.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Code1, Me.Colour9, Me.Colour8, Me.Colour7, Me.Colour6, Me.Colour5, Me.Colour4, Me.Colour3, Me.Colour2, Me.Colour1, Me.SelectedColour, Me.Guess1, Me.Guess2, Me.Guess4, Me.Guess3, Me.Code3, Me.Code4, Me.Code2, Me.LineShape1, Me.Indicator41, Me.Indicator42, Me.Indicator44, Me.Indicator43, Me.Guess43, Me.Guess44, Me.Guess42, Me.Guess41, Me.Guess31, Me.Guess32, Me.Guess34, Me.Guess33, Me.Indicator33, Me.Indicator34, Me.Indicator32, Me.Indicator31, Me.Indicator11, Me.Indicator12, Me.Indicator14, Me.Indicator13, Me.Guess13, Me.Guess14, Me.Guess12, Me.Guess11, Me.Guess21, Me.Guess22, Me.Guess24, Me.Guess23, Me.Indicator23, Me.Indicator24, Me.Indicator22, Me.Indicator21, Me.Indicator81, Me.Indicator82, Me.Indicator84, Me.Indicator83, Me.Guess83, Me.Guess84, Me.Guess82, Me.Guess81, Me.Guess71, Me.Guess72, Me.Guess74, Me.Guess73, Me.Indicator73, Me.Indicator74, Me.Indicator72, Me.Indicator71, Me.Indicator51, Me.Indicator52, Me.Indicator54, Me.Indicator53, Me.Guess53, Me.Guess54, Me.Guess52, Me.Guess51, Me.Guess61, Me.Guess62, Me.Guess64, Me.Guess63, Me.Indicator63, Me.Indicator64, Me.Indicator62, Me.Indicator61, Me.Indicator101, Me.Indicator102, Me.Indicator104, Me.Indicator103, Me.Guess103, Me.Guess104, Me.Guess102, Me.Guess101, Me.Guess91, Me.Guess92, Me.Guess94, Me.Guess93, Me.Indicator93, Me.Indicator94, Me.Indicator92, Me.Indicator91, Me.Indicator111, Me.Indicator112, Me.Indicator114, Me.Indicator113, Me.Guess113, Me.Guess114, Me.Guess112, Me.Guess111, Me.Guess121, Me.Guess122, Me.Guess124, Me.Guess123, Me.Indicator123, Me.Indicator124, Me.Indicator122, Me.Indicator121, Me.RectangleShape12, Me.RectangleShape1, Me.RectangleShape2, Me.RectangleShape3, Me.RectangleShape4, Me.RectangleShape5, Me.RectangleShape6, Me.RectangleShape7, Me.RectangleShape8, Me.RectangleShape9, Me.RectangleShape10, Me.RectangleShape11, Me.RectangleShape13, Me.RectangleShape14, Me.RectangleShape15, Me.RectangleShape16, Me.RectangleShape17, Me.RectangleShape18, Me.RectangleShape19, Me.RectangleShape20, Me.RectangleShape21, Me.RectangleShape22, Me.RectangleShape23, Me.RectangleShape24, Me.RectangleShape25, Me.RectangleShape26, Me.RectangleShape27, Me.RectangleShape28, Me.RectangleShape29, Me.RectangleShape30})
        Me.ShapeContainer1.Size = New System.Drawing.Size(374, 555)
        Me.ShapeContainer1.TabIndex = 15
        Me.ShapeContainer1.TabStop = False
        '
        'Code1
        '
        Me.Code1.Cursor = System.Windows.Forms.Cursors.No
        Me.Code1.FillColor = System.Drawing.Color.Gray
        Me.Code1.FillGradientColor = System.Drawing.Color.Black
        Me.Code1.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Code1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Code1.Location = New System.Drawing.Point(144, 10)
        Me.Code1.Name = "Code1"
        Me.Code1.Size = New System.Drawing.Size(20, 20)
        '
        'Colour9
        '
        Me.Colour9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Colour9.FillColor = System.Drawing.Color.Gray
        Me.Colour9.FillGradientColor = System.Drawing.Color.Black
        Me.Colour9.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Colour9.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Colour9.Location = New System.Drawing.Point(301, 281)
        Me.Colour9.Name = "Colour9"
        Me.Colour9.Size = New System.Drawing.Size(20, 20)
        '
        'Colour8
        '
        Me.Colour8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Colour8.FillColor = System.Drawing.Color.Gray
        Me.Colour8.FillGradientColor = System.Drawing.Color.Black
        Me.Colour8.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Colour8.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Colour8.Location = New System.Drawing.Point(301, 250)
        Me.Colour8.Name = "Colour8"
        Me.Colour8.Size = New System.Drawing.Size(20, 20)
        '
        'Colour7
        '
        Me.Colour7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Colour7.FillColor = System.Drawing.Color.Gray
        Me.Colour7.FillGradientColor = System.Drawing.Color.Black
        Me.Colour7.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Colour7.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Colour7.Location = New System.Drawing.Point(301, 219)
        Me.Colour7.Name = "Colour7"
        Me.Colour7.Size = New System.Drawing.Size(20, 20)
        '
        'Colour6
        '
        Me.Colour6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Colour6.FillColor = System.Drawing.Color.Gray
        Me.Colour6.FillGradientColor = System.Drawing.Color.Black
        Me.Colour6.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Colour6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Colour6.Location = New System.Drawing.Point(301, 188)
        Me.Colour6.Name = "Colour6"
        Me.Colour6.Size = New System.Drawing.Size(20, 20)
        '
        'Colour5
        '
        Me.Colour5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Colour5.FillColor = System.Drawing.Color.Gray
        Me.Colour5.FillGradientColor = System.Drawing.Color.Black
        Me.Colour5.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Colour5.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Colour5.Location = New System.Drawing.Point(301, 157)
        Me.Colour5.Name = "Colour5"
        Me.Colour5.Size = New System.Drawing.Size(20, 20)
        '
        'Colour4
        '
        Me.Colour4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Colour4.FillColor = System.Drawing.Color.Gray
        Me.Colour4.FillGradientColor = System.Drawing.Color.Black
        Me.Colour4.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Colour4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Colour4.Location = New System.Drawing.Point(301, 126)
        Me.Colour4.Name = "Colour4"
        Me.Colour4.Size = New System.Drawing.Size(20, 20)
        '
        'Colour3
        '
        Me.Colour3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Colour3.FillColor = System.Drawing.Color.Gray
        Me.Colour3.FillGradientColor = System.Drawing.Color.Black
        Me.Colour3.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Colour3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Colour3.Location = New System.Drawing.Point(301, 95)
        Me.Colour3.Name = "Colour3"
        Me.Colour3.Size = New System.Drawing.Size(20, 20)
        '
        'Colour2
        '
        Me.Colour2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Colour2.FillColor = System.Drawing.Color.Gray
        Me.Colour2.FillGradientColor = System.Drawing.Color.Black
        Me.Colour2.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Colour2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Colour2.Location = New System.Drawing.Point(301, 64)
        Me.Colour2.Name = "Colour2"
        Me.Colour2.Size = New System.Drawing.Size(20, 20)
        '
        'Colour1
        '
        Me.Colour1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Colour1.FillColor = System.Drawing.Color.Gray
        Me.Colour1.FillGradientColor = System.Drawing.Color.Black
        Me.Colour1.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Colour1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Colour1.Location = New System.Drawing.Point(301, 33)
        Me.Colour1.Name = "Colour1"
        Me.Colour1.Size = New System.Drawing.Size(20, 20)
        '
        'SelectedColour
        '
        Me.SelectedColour.Enabled = False
        Me.SelectedColour.FillColor = System.Drawing.Color.Gray
        Me.SelectedColour.FillGradientColor = System.Drawing.Color.Black
        Me.SelectedColour.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.SelectedColour.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.SelectedColour.Location = New System.Drawing.Point(59, 461)
        Me.SelectedColour.Name = "SelectedColour"
        Me.SelectedColour.Size = New System.Drawing.Size(20, 20)
        '
        'Guess1
        '
        Me.Guess1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guess1.FillColor = System.Drawing.Color.Gray
        Me.Guess1.FillGradientColor = System.Drawing.Color.Black
        Me.Guess1.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess1.Location = New System.Drawing.Point(144, 461)
        Me.Guess1.Name = "Guess1"
        Me.Guess1.Size = New System.Drawing.Size(20, 20)
        '
        'Guess2
        '
        Me.Guess2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guess2.FillColor = System.Drawing.Color.Gray
        Me.Guess2.FillGradientColor = System.Drawing.Color.Black
        Me.Guess2.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess2.Location = New System.Drawing.Point(167, 461)
        Me.Guess2.Name = "Guess2"
        Me.Guess2.Size = New System.Drawing.Size(20, 20)
        '
        'Guess4
        '
        Me.Guess4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guess4.FillColor = System.Drawing.Color.Gray
        Me.Guess4.FillGradientColor = System.Drawing.Color.Black
        Me.Guess4.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess4.Location = New System.Drawing.Point(213, 461)
        Me.Guess4.Name = "Guess4"
        Me.Guess4.Size = New System.Drawing.Size(20, 20)
        '
        'Guess3
        '
        Me.Guess3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guess3.FillColor = System.Drawing.Color.Gray
        Me.Guess3.FillGradientColor = System.Drawing.Color.Black
        Me.Guess3.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess3.Location = New System.Drawing.Point(190, 461)
        Me.Guess3.Name = "Guess3"
        Me.Guess3.Size = New System.Drawing.Size(20, 20)
        '
        'Code3
        '
        Me.Code3.Cursor = System.Windows.Forms.Cursors.No
        Me.Code3.FillColor = System.Drawing.Color.Gray
        Me.Code3.FillGradientColor = System.Drawing.Color.Black
        Me.Code3.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Code3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Code3.Location = New System.Drawing.Point(190, 10)
        Me.Code3.Name = "Code3"
        Me.Code3.Size = New System.Drawing.Size(20, 20)
        '
        'Code4
        '
        Me.Code4.Cursor = System.Windows.Forms.Cursors.No
        Me.Code4.FillColor = System.Drawing.Color.Gray
        Me.Code4.FillGradientColor = System.Drawing.Color.Black
        Me.Code4.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Code4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Code4.Location = New System.Drawing.Point(213, 10)
        Me.Code4.Name = "Code4"
        Me.Code4.Size = New System.Drawing.Size(20, 20)
        '
        'Code2
        '
        Me.Code2.Cursor = System.Windows.Forms.Cursors.No
        Me.Code2.FillColor = System.Drawing.Color.Gray
        Me.Code2.FillGradientColor = System.Drawing.Color.Black
        Me.Code2.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Code2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Code2.Location = New System.Drawing.Point(167, 10)
        Me.Code2.Name = "Code2"
        Me.Code2.Size = New System.Drawing.Size(20, 20)
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LineShape1.Enabled = False
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 136
        Me.LineShape1.X2 = 136
        Me.LineShape1.Y1 = 48
        Me.LineShape1.Y2 = 444
        '
        'Indicator41
        '
        Me.Indicator41.Enabled = False
        Me.Indicator41.FillColor = System.Drawing.Color.Gray
        Me.Indicator41.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator41.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator41.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator41.Location = New System.Drawing.Point(58, 323)
        Me.Indicator41.Name = "Indicator41"
        Me.Indicator41.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator42
        '
        Me.Indicator42.Enabled = False
        Me.Indicator42.FillColor = System.Drawing.Color.Gray
        Me.Indicator42.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator42.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator42.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator42.Location = New System.Drawing.Point(77, 323)
        Me.Indicator42.Name = "Indicator42"
        Me.Indicator42.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator44
        '
        Me.Indicator44.Enabled = False
        Me.Indicator44.FillColor = System.Drawing.Color.Gray
        Me.Indicator44.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator44.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator44.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator44.Location = New System.Drawing.Point(115, 323)
        Me.Indicator44.Name = "Indicator44"
        Me.Indicator44.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator43
        '
        Me.Indicator43.Enabled = False
        Me.Indicator43.FillColor = System.Drawing.Color.Gray
        Me.Indicator43.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator43.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator43.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator43.Location = New System.Drawing.Point(96, 323)
        Me.Indicator43.Name = "Indicator43"
        Me.Indicator43.Size = New System.Drawing.Size(12, 12)
        '
        'Guess43
        '
        Me.Guess43.Enabled = False
        Me.Guess43.FillColor = System.Drawing.Color.Gray
        Me.Guess43.FillGradientColor = System.Drawing.Color.Black
        Me.Guess43.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess43.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess43.Location = New System.Drawing.Point(190, 319)
        Me.Guess43.Name = "Guess43"
        Me.Guess43.Size = New System.Drawing.Size(20, 20)
        '
        'Guess44
        '
        Me.Guess44.Enabled = False
        Me.Guess44.FillColor = System.Drawing.Color.Gray
        Me.Guess44.FillGradientColor = System.Drawing.Color.Black
        Me.Guess44.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess44.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess44.Location = New System.Drawing.Point(213, 319)
        Me.Guess44.Name = "Guess44"
        Me.Guess44.Size = New System.Drawing.Size(20, 20)
        '
        'Guess42
        '
        Me.Guess42.Enabled = False
        Me.Guess42.FillColor = System.Drawing.Color.Gray
        Me.Guess42.FillGradientColor = System.Drawing.Color.Black
        Me.Guess42.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess42.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess42.Location = New System.Drawing.Point(167, 319)
        Me.Guess42.Name = "Guess42"
        Me.Guess42.Size = New System.Drawing.Size(20, 20)
        '
        'Guess41
        '
        Me.Guess41.Enabled = False
        Me.Guess41.FillColor = System.Drawing.Color.Gray
        Me.Guess41.FillGradientColor = System.Drawing.Color.Black
        Me.Guess41.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess41.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess41.Location = New System.Drawing.Point(144, 319)
        Me.Guess41.Name = "Guess41"
        Me.Guess41.Size = New System.Drawing.Size(20, 20)
        '
        'Guess31
        '
        Me.Guess31.Enabled = False
        Me.Guess31.FillColor = System.Drawing.Color.Gray
        Me.Guess31.FillGradientColor = System.Drawing.Color.Black
        Me.Guess31.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess31.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess31.Location = New System.Drawing.Point(144, 352)
        Me.Guess31.Name = "Guess31"
        Me.Guess31.Size = New System.Drawing.Size(20, 20)
        '
        'Guess32
        '
        Me.Guess32.Enabled = False
        Me.Guess32.FillColor = System.Drawing.Color.Gray
        Me.Guess32.FillGradientColor = System.Drawing.Color.Black
        Me.Guess32.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess32.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess32.Location = New System.Drawing.Point(167, 352)
        Me.Guess32.Name = "Guess32"
        Me.Guess32.Size = New System.Drawing.Size(20, 20)
        '
        'Guess34
        '
        Me.Guess34.Enabled = False
        Me.Guess34.FillColor = System.Drawing.Color.Gray
        Me.Guess34.FillGradientColor = System.Drawing.Color.Black
        Me.Guess34.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess34.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess34.Location = New System.Drawing.Point(213, 352)
        Me.Guess34.Name = "Guess34"
        Me.Guess34.Size = New System.Drawing.Size(20, 20)
        '
        'Guess33
        '
        Me.Guess33.Enabled = False
        Me.Guess33.FillColor = System.Drawing.Color.Gray
        Me.Guess33.FillGradientColor = System.Drawing.Color.Black
        Me.Guess33.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess33.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess33.Location = New System.Drawing.Point(190, 352)
        Me.Guess33.Name = "Guess33"
        Me.Guess33.Size = New System.Drawing.Size(20, 20)
        '
        'Indicator33
        '
        Me.Indicator33.Enabled = False
        Me.Indicator33.FillColor = System.Drawing.Color.Gray
        Me.Indicator33.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator33.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator33.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator33.Location = New System.Drawing.Point(96, 356)
        Me.Indicator33.Name = "Indicator33"
        Me.Indicator33.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator34
        '
        Me.Indicator34.Enabled = False
        Me.Indicator34.FillColor = System.Drawing.Color.Gray
        Me.Indicator34.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator34.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator34.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator34.Location = New System.Drawing.Point(115, 356)
        Me.Indicator34.Name = "Indicator34"
        Me.Indicator34.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator32
        '
        Me.Indicator32.Enabled = False
        Me.Indicator32.FillColor = System.Drawing.Color.Gray
        Me.Indicator32.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator32.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator32.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator32.Location = New System.Drawing.Point(77, 356)
        Me.Indicator32.Name = "Indicator32"
        Me.Indicator32.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator31
        '
        Me.Indicator31.Enabled = False
        Me.Indicator31.FillColor = System.Drawing.Color.Gray
        Me.Indicator31.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator31.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator31.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator31.Location = New System.Drawing.Point(58, 356)
        Me.Indicator31.Name = "Indicator31"
        Me.Indicator31.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator11
        '
        Me.Indicator11.Enabled = False
        Me.Indicator11.FillColor = System.Drawing.Color.Gray
        Me.Indicator11.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator11.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator11.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator11.Location = New System.Drawing.Point(58, 422)
        Me.Indicator11.Name = "Indicator11"
        Me.Indicator11.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator12
        '
        Me.Indicator12.Enabled = False
        Me.Indicator12.FillColor = System.Drawing.Color.Gray
        Me.Indicator12.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator12.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator12.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator12.Location = New System.Drawing.Point(77, 422)
        Me.Indicator12.Name = "Indicator12"
        Me.Indicator12.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator14
        '
        Me.Indicator14.Enabled = False
        Me.Indicator14.FillColor = System.Drawing.Color.Gray
        Me.Indicator14.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator14.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator14.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator14.Location = New System.Drawing.Point(115, 422)
        Me.Indicator14.Name = "Indicator14"
        Me.Indicator14.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator13
        '
        Me.Indicator13.Enabled = False
        Me.Indicator13.FillColor = System.Drawing.Color.Gray
        Me.Indicator13.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator13.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator13.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator13.Location = New System.Drawing.Point(96, 422)
        Me.Indicator13.Name = "Indicator13"
        Me.Indicator13.Size = New System.Drawing.Size(12, 12)
        '
        'Guess13
        '
        Me.Guess13.Enabled = False
        Me.Guess13.FillColor = System.Drawing.Color.Gray
        Me.Guess13.FillGradientColor = System.Drawing.Color.Black
        Me.Guess13.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess13.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess13.Location = New System.Drawing.Point(190, 418)
        Me.Guess13.Name = "Guess13"
        Me.Guess13.Size = New System.Drawing.Size(20, 20)
        '
        'Guess14
        '
        Me.Guess14.Enabled = False
        Me.Guess14.FillColor = System.Drawing.Color.Gray
        Me.Guess14.FillGradientColor = System.Drawing.Color.Black
        Me.Guess14.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess14.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess14.Location = New System.Drawing.Point(213, 418)
        Me.Guess14.Name = "Guess14"
        Me.Guess14.Size = New System.Drawing.Size(20, 20)
        '
        'Guess12
        '
        Me.Guess12.Enabled = False
        Me.Guess12.FillColor = System.Drawing.Color.Gray
        Me.Guess12.FillGradientColor = System.Drawing.Color.Black
        Me.Guess12.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess12.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess12.Location = New System.Drawing.Point(167, 418)
        Me.Guess12.Name = "Guess12"
        Me.Guess12.Size = New System.Drawing.Size(20, 20)
        '
        'Guess11
        '
        Me.Guess11.Enabled = False
        Me.Guess11.FillColor = System.Drawing.Color.Gray
        Me.Guess11.FillGradientColor = System.Drawing.Color.Black
        Me.Guess11.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess11.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess11.Location = New System.Drawing.Point(144, 418)
        Me.Guess11.Name = "Guess11"
        Me.Guess11.Size = New System.Drawing.Size(20, 20)
        '
        'Guess21
        '
        Me.Guess21.Enabled = False
        Me.Guess21.FillColor = System.Drawing.Color.Gray
        Me.Guess21.FillGradientColor = System.Drawing.Color.Black
        Me.Guess21.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess21.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess21.Location = New System.Drawing.Point(144, 385)
        Me.Guess21.Name = "Guess21"
        Me.Guess21.Size = New System.Drawing.Size(20, 20)
        '
        'Guess22
        '
        Me.Guess22.Enabled = False
        Me.Guess22.FillColor = System.Drawing.Color.Gray
        Me.Guess22.FillGradientColor = System.Drawing.Color.Black
        Me.Guess22.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess22.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess22.Location = New System.Drawing.Point(167, 385)
        Me.Guess22.Name = "Guess22"
        Me.Guess22.Size = New System.Drawing.Size(20, 20)
        '
        'Guess24
        '
        Me.Guess24.Enabled = False
        Me.Guess24.FillColor = System.Drawing.Color.Gray
        Me.Guess24.FillGradientColor = System.Drawing.Color.Black
        Me.Guess24.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess24.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess24.Location = New System.Drawing.Point(213, 385)
        Me.Guess24.Name = "Guess24"
        Me.Guess24.Size = New System.Drawing.Size(20, 20)
        '
        'Guess23
        '
        Me.Guess23.Enabled = False
        Me.Guess23.FillColor = System.Drawing.Color.Gray
        Me.Guess23.FillGradientColor = System.Drawing.Color.Black
        Me.Guess23.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess23.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess23.Location = New System.Drawing.Point(190, 385)
        Me.Guess23.Name = "Guess23"
        Me.Guess23.Size = New System.Drawing.Size(20, 20)
        '
        'Indicator23
        '
        Me.Indicator23.Enabled = False
        Me.Indicator23.FillColor = System.Drawing.Color.Gray
        Me.Indicator23.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator23.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator23.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator23.Location = New System.Drawing.Point(96, 389)
        Me.Indicator23.Name = "Indicator23"
        Me.Indicator23.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator24
        '
        Me.Indicator24.Enabled = False
        Me.Indicator24.FillColor = System.Drawing.Color.Gray
        Me.Indicator24.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator24.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator24.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator24.Location = New System.Drawing.Point(115, 389)
        Me.Indicator24.Name = "Indicator24"
        Me.Indicator24.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator22
        '
        Me.Indicator22.Enabled = False
        Me.Indicator22.FillColor = System.Drawing.Color.Gray
        Me.Indicator22.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator22.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator22.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator22.Location = New System.Drawing.Point(77, 389)
        Me.Indicator22.Name = "Indicator22"
        Me.Indicator22.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator21
        '
        Me.Indicator21.Enabled = False
        Me.Indicator21.FillColor = System.Drawing.Color.Gray
        Me.Indicator21.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator21.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator21.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator21.Location = New System.Drawing.Point(58, 389)
        Me.Indicator21.Name = "Indicator21"
        Me.Indicator21.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator81
        '
        Me.Indicator81.Enabled = False
        Me.Indicator81.FillColor = System.Drawing.Color.Gray
        Me.Indicator81.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator81.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator81.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator81.Location = New System.Drawing.Point(58, 191)
        Me.Indicator81.Name = "Indicator81"
        Me.Indicator81.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator82
        '
        Me.Indicator82.Enabled = False
        Me.Indicator82.FillColor = System.Drawing.Color.Gray
        Me.Indicator82.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator82.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator82.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator82.Location = New System.Drawing.Point(77, 191)
        Me.Indicator82.Name = "Indicator82"
        Me.Indicator82.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator84
        '
        Me.Indicator84.Enabled = False
        Me.Indicator84.FillColor = System.Drawing.Color.Gray
        Me.Indicator84.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator84.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator84.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator84.Location = New System.Drawing.Point(115, 191)
        Me.Indicator84.Name = "Indicator84"
        Me.Indicator84.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator83
        '
        Me.Indicator83.Enabled = False
        Me.Indicator83.FillColor = System.Drawing.Color.Gray
        Me.Indicator83.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator83.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator83.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator83.Location = New System.Drawing.Point(96, 191)
        Me.Indicator83.Name = "Indicator83"
        Me.Indicator83.Size = New System.Drawing.Size(12, 12)
        '
        'Guess83
        '
        Me.Guess83.Enabled = False
        Me.Guess83.FillColor = System.Drawing.Color.Gray
        Me.Guess83.FillGradientColor = System.Drawing.Color.Black
        Me.Guess83.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess83.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess83.Location = New System.Drawing.Point(190, 187)
        Me.Guess83.Name = "Guess83"
        Me.Guess83.Size = New System.Drawing.Size(20, 20)
        '
        'Guess84
        '
        Me.Guess84.Enabled = False
        Me.Guess84.FillColor = System.Drawing.Color.Gray
        Me.Guess84.FillGradientColor = System.Drawing.Color.Black
        Me.Guess84.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess84.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess84.Location = New System.Drawing.Point(213, 187)
        Me.Guess84.Name = "Guess84"
        Me.Guess84.Size = New System.Drawing.Size(20, 20)
        '
        'Guess82
        '
        Me.Guess82.Enabled = False
        Me.Guess82.FillColor = System.Drawing.Color.Gray
        Me.Guess82.FillGradientColor = System.Drawing.Color.Black
        Me.Guess82.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess82.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess82.Location = New System.Drawing.Point(167, 187)
        Me.Guess82.Name = "Guess82"
        Me.Guess82.Size = New System.Drawing.Size(20, 20)
        '
        'Guess81
        '
        Me.Guess81.Enabled = False
        Me.Guess81.FillColor = System.Drawing.Color.Gray
        Me.Guess81.FillGradientColor = System.Drawing.Color.Black
        Me.Guess81.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess81.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess81.Location = New System.Drawing.Point(144, 187)
        Me.Guess81.Name = "Guess81"
        Me.Guess81.Size = New System.Drawing.Size(20, 20)
        '
        'Guess71
        '
        Me.Guess71.Enabled = False
        Me.Guess71.FillColor = System.Drawing.Color.Gray
        Me.Guess71.FillGradientColor = System.Drawing.Color.Black
        Me.Guess71.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess71.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess71.Location = New System.Drawing.Point(144, 220)
        Me.Guess71.Name = "Guess71"
        Me.Guess71.Size = New System.Drawing.Size(20, 20)
        '
        'Guess72
        '
        Me.Guess72.Enabled = False
        Me.Guess72.FillColor = System.Drawing.Color.Gray
        Me.Guess72.FillGradientColor = System.Drawing.Color.Black
        Me.Guess72.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess72.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess72.Location = New System.Drawing.Point(167, 220)
        Me.Guess72.Name = "Guess72"
        Me.Guess72.Size = New System.Drawing.Size(20, 20)
        '
        'Guess74
        '
        Me.Guess74.Enabled = False
        Me.Guess74.FillColor = System.Drawing.Color.Gray
        Me.Guess74.FillGradientColor = System.Drawing.Color.Black
        Me.Guess74.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess74.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess74.Location = New System.Drawing.Point(213, 220)
        Me.Guess74.Name = "Guess74"
        Me.Guess74.Size = New System.Drawing.Size(20, 20)
        '
        'Guess73
        '
        Me.Guess73.Enabled = False
        Me.Guess73.FillColor = System.Drawing.Color.Gray
        Me.Guess73.FillGradientColor = System.Drawing.Color.Black
        Me.Guess73.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess73.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess73.Location = New System.Drawing.Point(190, 220)
        Me.Guess73.Name = "Guess73"
        Me.Guess73.Size = New System.Drawing.Size(20, 20)
        '
        'Indicator73
        '
        Me.Indicator73.Enabled = False
        Me.Indicator73.FillColor = System.Drawing.Color.Gray
        Me.Indicator73.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator73.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator73.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator73.Location = New System.Drawing.Point(96, 224)
        Me.Indicator73.Name = "Indicator73"
        Me.Indicator73.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator74
        '
        Me.Indicator74.Enabled = False
        Me.Indicator74.FillColor = System.Drawing.Color.Gray
        Me.Indicator74.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator74.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator74.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator74.Location = New System.Drawing.Point(115, 224)
        Me.Indicator74.Name = "Indicator74"
        Me.Indicator74.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator72
        '
        Me.Indicator72.Enabled = False
        Me.Indicator72.FillColor = System.Drawing.Color.Gray
        Me.Indicator72.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator72.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator72.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator72.Location = New System.Drawing.Point(77, 224)
        Me.Indicator72.Name = "Indicator72"
        Me.Indicator72.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator71
        '
        Me.Indicator71.Enabled = False
        Me.Indicator71.FillColor = System.Drawing.Color.Gray
        Me.Indicator71.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator71.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator71.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator71.Location = New System.Drawing.Point(58, 224)
        Me.Indicator71.Name = "Indicator71"
        Me.Indicator71.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator51
        '
        Me.Indicator51.Enabled = False
        Me.Indicator51.FillColor = System.Drawing.Color.Gray
        Me.Indicator51.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator51.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator51.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator51.Location = New System.Drawing.Point(58, 290)
        Me.Indicator51.Name = "Indicator51"
        Me.Indicator51.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator52
        '
        Me.Indicator52.Enabled = False
        Me.Indicator52.FillColor = System.Drawing.Color.Gray
        Me.Indicator52.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator52.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator52.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator52.Location = New System.Drawing.Point(77, 290)
        Me.Indicator52.Name = "Indicator52"
        Me.Indicator52.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator54
        '
        Me.Indicator54.Enabled = False
        Me.Indicator54.FillColor = System.Drawing.Color.Gray
        Me.Indicator54.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator54.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator54.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator54.Location = New System.Drawing.Point(115, 290)
        Me.Indicator54.Name = "Indicator54"
        Me.Indicator54.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator53
        '
        Me.Indicator53.Enabled = False
        Me.Indicator53.FillColor = System.Drawing.Color.Gray
        Me.Indicator53.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator53.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator53.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator53.Location = New System.Drawing.Point(96, 290)
        Me.Indicator53.Name = "Indicator53"
        Me.Indicator53.Size = New System.Drawing.Size(12, 12)
        '
        'Guess53
        '
        Me.Guess53.Enabled = False
        Me.Guess53.FillColor = System.Drawing.Color.Gray
        Me.Guess53.FillGradientColor = System.Drawing.Color.Black
        Me.Guess53.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess53.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess53.Location = New System.Drawing.Point(190, 286)
        Me.Guess53.Name = "Guess53"
        Me.Guess53.Size = New System.Drawing.Size(20, 20)
        '
        'Guess54
        '
        Me.Guess54.Enabled = False
        Me.Guess54.FillColor = System.Drawing.Color.Gray
        Me.Guess54.FillGradientColor = System.Drawing.Color.Black
        Me.Guess54.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess54.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess54.Location = New System.Drawing.Point(213, 286)
        Me.Guess54.Name = "Guess54"
        Me.Guess54.Size = New System.Drawing.Size(20, 20)
        '
        'Guess52
        '
        Me.Guess52.Enabled = False
        Me.Guess52.FillColor = System.Drawing.Color.Gray
        Me.Guess52.FillGradientColor = System.Drawing.Color.Black
        Me.Guess52.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess52.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess52.Location = New System.Drawing.Point(167, 286)
        Me.Guess52.Name = "Guess52"
        Me.Guess52.Size = New System.Drawing.Size(20, 20)
        '
        'Guess51
        '
        Me.Guess51.Enabled = False
        Me.Guess51.FillColor = System.Drawing.Color.Gray
        Me.Guess51.FillGradientColor = System.Drawing.Color.Black
        Me.Guess51.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess51.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess51.Location = New System.Drawing.Point(144, 286)
        Me.Guess51.Name = "Guess51"
        Me.Guess51.Size = New System.Drawing.Size(20, 20)
        '
        'Guess61
        '
        Me.Guess61.Enabled = False
        Me.Guess61.FillColor = System.Drawing.Color.Gray
        Me.Guess61.FillGradientColor = System.Drawing.Color.Black
        Me.Guess61.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess61.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess61.Location = New System.Drawing.Point(144, 253)
        Me.Guess61.Name = "Guess61"
        Me.Guess61.Size = New System.Drawing.Size(20, 20)
        '
        'Guess62
        '
        Me.Guess62.Enabled = False
        Me.Guess62.FillColor = System.Drawing.Color.Gray
        Me.Guess62.FillGradientColor = System.Drawing.Color.Black
        Me.Guess62.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess62.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess62.Location = New System.Drawing.Point(167, 253)
        Me.Guess62.Name = "Guess62"
        Me.Guess62.Size = New System.Drawing.Size(20, 20)
        '
        'Guess64
        '
        Me.Guess64.Enabled = False
        Me.Guess64.FillColor = System.Drawing.Color.Gray
        Me.Guess64.FillGradientColor = System.Drawing.Color.Black
        Me.Guess64.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess64.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess64.Location = New System.Drawing.Point(213, 253)
        Me.Guess64.Name = "Guess64"
        Me.Guess64.Size = New System.Drawing.Size(20, 20)
        '
        'Guess63
        '
        Me.Guess63.Enabled = False
        Me.Guess63.FillColor = System.Drawing.Color.Gray
        Me.Guess63.FillGradientColor = System.Drawing.Color.Black
        Me.Guess63.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess63.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess63.Location = New System.Drawing.Point(190, 253)
        Me.Guess63.Name = "Guess63"
        Me.Guess63.Size = New System.Drawing.Size(20, 20)
        '
        'Indicator63
        '
        Me.Indicator63.Enabled = False
        Me.Indicator63.FillColor = System.Drawing.Color.Gray
        Me.Indicator63.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator63.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator63.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator63.Location = New System.Drawing.Point(96, 257)
        Me.Indicator63.Name = "Indicator63"
        Me.Indicator63.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator64
        '
        Me.Indicator64.Enabled = False
        Me.Indicator64.FillColor = System.Drawing.Color.Gray
        Me.Indicator64.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator64.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator64.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator64.Location = New System.Drawing.Point(115, 257)
        Me.Indicator64.Name = "Indicator64"
        Me.Indicator64.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator62
        '
        Me.Indicator62.Enabled = False
        Me.Indicator62.FillColor = System.Drawing.Color.Gray
        Me.Indicator62.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator62.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator62.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator62.Location = New System.Drawing.Point(77, 257)
        Me.Indicator62.Name = "Indicator62"
        Me.Indicator62.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator61
        '
        Me.Indicator61.Enabled = False
        Me.Indicator61.FillColor = System.Drawing.Color.Gray
        Me.Indicator61.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator61.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator61.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator61.Location = New System.Drawing.Point(58, 257)
        Me.Indicator61.Name = "Indicator61"
        Me.Indicator61.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator101
        '
        Me.Indicator101.Enabled = False
        Me.Indicator101.FillColor = System.Drawing.Color.Gray
        Me.Indicator101.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator101.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator101.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator101.Location = New System.Drawing.Point(58, 125)
        Me.Indicator101.Name = "Indicator101"
        Me.Indicator101.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator102
        '
        Me.Indicator102.Enabled = False
        Me.Indicator102.FillColor = System.Drawing.Color.Gray
        Me.Indicator102.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator102.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator102.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator102.Location = New System.Drawing.Point(77, 125)
        Me.Indicator102.Name = "Indicator102"
        Me.Indicator102.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator104
        '
        Me.Indicator104.Enabled = False
        Me.Indicator104.FillColor = System.Drawing.Color.Gray
        Me.Indicator104.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator104.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator104.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator104.Location = New System.Drawing.Point(115, 125)
        Me.Indicator104.Name = "Indicator104"
        Me.Indicator104.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator103
        '
        Me.Indicator103.Enabled = False
        Me.Indicator103.FillColor = System.Drawing.Color.Gray
        Me.Indicator103.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator103.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator103.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator103.Location = New System.Drawing.Point(96, 125)
        Me.Indicator103.Name = "Indicator103"
        Me.Indicator103.Size = New System.Drawing.Size(12, 12)
        '
        'Guess103
        '
        Me.Guess103.Enabled = False
        Me.Guess103.FillColor = System.Drawing.Color.Gray
        Me.Guess103.FillGradientColor = System.Drawing.Color.Black
        Me.Guess103.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess103.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess103.Location = New System.Drawing.Point(190, 121)
        Me.Guess103.Name = "Guess103"
        Me.Guess103.Size = New System.Drawing.Size(20, 20)
        '
        'Guess104
        '
        Me.Guess104.Enabled = False
        Me.Guess104.FillColor = System.Drawing.Color.Gray
        Me.Guess104.FillGradientColor = System.Drawing.Color.Black
        Me.Guess104.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess104.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess104.Location = New System.Drawing.Point(213, 121)
        Me.Guess104.Name = "Guess104"
        Me.Guess104.Size = New System.Drawing.Size(20, 20)
        '
        'Guess102
        '
        Me.Guess102.Enabled = False
        Me.Guess102.FillColor = System.Drawing.Color.Gray
        Me.Guess102.FillGradientColor = System.Drawing.Color.Black
        Me.Guess102.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess102.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess102.Location = New System.Drawing.Point(167, 121)
        Me.Guess102.Name = "Guess102"
        Me.Guess102.Size = New System.Drawing.Size(20, 20)
        '
        'Guess101
        '
        Me.Guess101.Enabled = False
        Me.Guess101.FillColor = System.Drawing.Color.Gray
        Me.Guess101.FillGradientColor = System.Drawing.Color.Black
        Me.Guess101.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess101.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess101.Location = New System.Drawing.Point(144, 121)
        Me.Guess101.Name = "Guess101"
        Me.Guess101.Size = New System.Drawing.Size(20, 20)
        '
        'Guess91
        '
        Me.Guess91.Enabled = False
        Me.Guess91.FillColor = System.Drawing.Color.Gray
        Me.Guess91.FillGradientColor = System.Drawing.Color.Black
        Me.Guess91.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess91.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess91.Location = New System.Drawing.Point(144, 154)
        Me.Guess91.Name = "Guess91"
        Me.Guess91.Size = New System.Drawing.Size(20, 20)
        '
        'Guess92
        '
        Me.Guess92.Enabled = False
        Me.Guess92.FillColor = System.Drawing.Color.Gray
        Me.Guess92.FillGradientColor = System.Drawing.Color.Black
        Me.Guess92.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess92.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess92.Location = New System.Drawing.Point(167, 154)
        Me.Guess92.Name = "Guess92"
        Me.Guess92.Size = New System.Drawing.Size(20, 20)
        '
        'Guess94
        '
        Me.Guess94.Enabled = False
        Me.Guess94.FillColor = System.Drawing.Color.Gray
        Me.Guess94.FillGradientColor = System.Drawing.Color.Black
        Me.Guess94.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess94.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess94.Location = New System.Drawing.Point(213, 154)
        Me.Guess94.Name = "Guess94"
        Me.Guess94.Size = New System.Drawing.Size(20, 20)
        '
        'Guess93
        '
        Me.Guess93.Enabled = False
        Me.Guess93.FillColor = System.Drawing.Color.Gray
        Me.Guess93.FillGradientColor = System.Drawing.Color.Black
        Me.Guess93.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess93.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess93.Location = New System.Drawing.Point(190, 154)
        Me.Guess93.Name = "Guess93"
        Me.Guess93.Size = New System.Drawing.Size(20, 20)
        '
        'Indicator93
        '
        Me.Indicator93.Enabled = False
        Me.Indicator93.FillColor = System.Drawing.Color.Gray
        Me.Indicator93.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator93.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator93.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator93.Location = New System.Drawing.Point(96, 158)
        Me.Indicator93.Name = "Indicator93"
        Me.Indicator93.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator94
        '
        Me.Indicator94.Enabled = False
        Me.Indicator94.FillColor = System.Drawing.Color.Gray
        Me.Indicator94.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator94.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator94.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator94.Location = New System.Drawing.Point(115, 158)
        Me.Indicator94.Name = "Indicator94"
        Me.Indicator94.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator92
        '
        Me.Indicator92.Enabled = False
        Me.Indicator92.FillColor = System.Drawing.Color.Gray
        Me.Indicator92.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator92.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator92.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator92.Location = New System.Drawing.Point(77, 158)
        Me.Indicator92.Name = "Indicator92"
        Me.Indicator92.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator91
        '
        Me.Indicator91.Enabled = False
        Me.Indicator91.FillColor = System.Drawing.Color.Gray
        Me.Indicator91.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator91.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator91.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator91.Location = New System.Drawing.Point(58, 158)
        Me.Indicator91.Name = "Indicator91"
        Me.Indicator91.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator111
        '
        Me.Indicator111.Enabled = False
        Me.Indicator111.FillColor = System.Drawing.Color.Gray
        Me.Indicator111.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator111.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator111.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator111.Location = New System.Drawing.Point(58, 92)
        Me.Indicator111.Name = "Indicator111"
        Me.Indicator111.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator112
        '
        Me.Indicator112.Enabled = False
        Me.Indicator112.FillColor = System.Drawing.Color.Gray
        Me.Indicator112.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator112.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator112.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator112.Location = New System.Drawing.Point(77, 92)
        Me.Indicator112.Name = "Indicator112"
        Me.Indicator112.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator114
        '
        Me.Indicator114.Enabled = False
        Me.Indicator114.FillColor = System.Drawing.Color.Gray
        Me.Indicator114.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator114.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator114.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator114.Location = New System.Drawing.Point(115, 92)
        Me.Indicator114.Name = "Indicator114"
        Me.Indicator114.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator113
        '
        Me.Indicator113.Enabled = False
        Me.Indicator113.FillColor = System.Drawing.Color.Gray
        Me.Indicator113.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator113.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator113.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator113.Location = New System.Drawing.Point(96, 92)
        Me.Indicator113.Name = "Indicator113"
        Me.Indicator113.Size = New System.Drawing.Size(12, 12)
        '
        'Guess113
        '
        Me.Guess113.Enabled = False
        Me.Guess113.FillColor = System.Drawing.Color.Gray
        Me.Guess113.FillGradientColor = System.Drawing.Color.Black
        Me.Guess113.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess113.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess113.Location = New System.Drawing.Point(190, 88)
        Me.Guess113.Name = "Guess113"
        Me.Guess113.Size = New System.Drawing.Size(20, 20)
        '
        'Guess114
        '
        Me.Guess114.Enabled = False
        Me.Guess114.FillColor = System.Drawing.Color.Gray
        Me.Guess114.FillGradientColor = System.Drawing.Color.Black
        Me.Guess114.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess114.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess114.Location = New System.Drawing.Point(213, 88)
        Me.Guess114.Name = "Guess114"
        Me.Guess114.Size = New System.Drawing.Size(20, 20)
        '
        'Guess112
        '
        Me.Guess112.Enabled = False
        Me.Guess112.FillColor = System.Drawing.Color.Gray
        Me.Guess112.FillGradientColor = System.Drawing.Color.Black
        Me.Guess112.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess112.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess112.Location = New System.Drawing.Point(167, 88)
        Me.Guess112.Name = "Guess112"
        Me.Guess112.Size = New System.Drawing.Size(20, 20)
        '
        'Guess111
        '
        Me.Guess111.Enabled = False
        Me.Guess111.FillColor = System.Drawing.Color.Gray
        Me.Guess111.FillGradientColor = System.Drawing.Color.Black
        Me.Guess111.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess111.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess111.Location = New System.Drawing.Point(144, 88)
        Me.Guess111.Name = "Guess111"
        Me.Guess111.Size = New System.Drawing.Size(20, 20)
        '
        'Guess121
        '
        Me.Guess121.Enabled = False
        Me.Guess121.FillColor = System.Drawing.Color.Gray
        Me.Guess121.FillGradientColor = System.Drawing.Color.Black
        Me.Guess121.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess121.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess121.Location = New System.Drawing.Point(144, 55)
        Me.Guess121.Name = "Guess121"
        Me.Guess121.Size = New System.Drawing.Size(20, 20)
        '
        'Guess122
        '
        Me.Guess122.Enabled = False
        Me.Guess122.FillColor = System.Drawing.Color.Gray
        Me.Guess122.FillGradientColor = System.Drawing.Color.Black
        Me.Guess122.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess122.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess122.Location = New System.Drawing.Point(167, 55)
        Me.Guess122.Name = "Guess122"
        Me.Guess122.Size = New System.Drawing.Size(20, 20)
        '
        'Guess124
        '
        Me.Guess124.Enabled = False
        Me.Guess124.FillColor = System.Drawing.Color.Gray
        Me.Guess124.FillGradientColor = System.Drawing.Color.Black
        Me.Guess124.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess124.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess124.Location = New System.Drawing.Point(213, 55)
        Me.Guess124.Name = "Guess124"
        Me.Guess124.Size = New System.Drawing.Size(20, 20)
        '
        'Guess123
        '
        Me.Guess123.Enabled = False
        Me.Guess123.FillColor = System.Drawing.Color.Gray
        Me.Guess123.FillGradientColor = System.Drawing.Color.Black
        Me.Guess123.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Guess123.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Guess123.Location = New System.Drawing.Point(190, 55)
        Me.Guess123.Name = "Guess123"
        Me.Guess123.Size = New System.Drawing.Size(20, 20)
        '
        'Indicator123
        '
        Me.Indicator123.Enabled = False
        Me.Indicator123.FillColor = System.Drawing.Color.Gray
        Me.Indicator123.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator123.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator123.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator123.Location = New System.Drawing.Point(96, 59)
        Me.Indicator123.Name = "Indicator123"
        Me.Indicator123.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator124
        '
        Me.Indicator124.Enabled = False
        Me.Indicator124.FillColor = System.Drawing.Color.Gray
        Me.Indicator124.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator124.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator124.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator124.Location = New System.Drawing.Point(115, 59)
        Me.Indicator124.Name = "Indicator124"
        Me.Indicator124.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator122
        '
        Me.Indicator122.Enabled = False
        Me.Indicator122.FillColor = System.Drawing.Color.Gray
        Me.Indicator122.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator122.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator122.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator122.Location = New System.Drawing.Point(77, 59)
        Me.Indicator122.Name = "Indicator122"
        Me.Indicator122.Size = New System.Drawing.Size(12, 12)
        '
        'Indicator121
        '
        Me.Indicator121.Enabled = False
        Me.Indicator121.FillColor = System.Drawing.Color.Gray
        Me.Indicator121.FillGradientColor = System.Drawing.Color.Black
        Me.Indicator121.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Indicator121.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Indicator121.Location = New System.Drawing.Point(58, 59)
        Me.Indicator121.Name = "Indicator121"
        Me.Indicator121.Size = New System.Drawing.Size(12, 12)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape12.CornerRadius = 5
        Me.RectangleShape12.Enabled = False
        Me.RectangleShape12.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape12.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape12.Location = New System.Drawing.Point(50, 48)
        Me.RectangleShape12.Name = "RectangleShape12"
        Me.RectangleShape12.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape1.Location = New System.Drawing.Point(50, 81)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape2.CornerRadius = 5
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape2.Location = New System.Drawing.Point(50, 114)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape3.CornerRadius = 5
        Me.RectangleShape3.Enabled = False
        Me.RectangleShape3.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape3.Location = New System.Drawing.Point(50, 147)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape4.CornerRadius = 5
        Me.RectangleShape4.Enabled = False
        Me.RectangleShape4.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape4.Location = New System.Drawing.Point(50, 180)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape5.CornerRadius = 5
        Me.RectangleShape5.Enabled = False
        Me.RectangleShape5.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape5.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape5.Location = New System.Drawing.Point(50, 213)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape6.CornerRadius = 5
        Me.RectangleShape6.Enabled = False
        Me.RectangleShape6.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape6.Location = New System.Drawing.Point(50, 246)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape7.CornerRadius = 5
        Me.RectangleShape7.Enabled = False
        Me.RectangleShape7.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape7.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape7.Location = New System.Drawing.Point(50, 279)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape8.CornerRadius = 5
        Me.RectangleShape8.Enabled = False
        Me.RectangleShape8.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape8.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape8.Location = New System.Drawing.Point(50, 312)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape9.CornerRadius = 5
        Me.RectangleShape9.Enabled = False
        Me.RectangleShape9.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape9.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape9.Location = New System.Drawing.Point(50, 345)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape10.CornerRadius = 5
        Me.RectangleShape10.Enabled = False
        Me.RectangleShape10.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape10.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape10.Location = New System.Drawing.Point(50, 378)
        Me.RectangleShape10.Name = "RectangleShape10"
        Me.RectangleShape10.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape11.CornerRadius = 5
        Me.RectangleShape11.Enabled = False
        Me.RectangleShape11.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape11.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape11.Location = New System.Drawing.Point(50, 411)
        Me.RectangleShape11.Name = "RectangleShape11"
        Me.RectangleShape11.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape13
        '
        Me.RectangleShape13.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape13.CornerRadius = 5
        Me.RectangleShape13.Enabled = False
        Me.RectangleShape13.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape13.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape13.Location = New System.Drawing.Point(50, 5)
        Me.RectangleShape13.Name = "RectangleShape13"
        Me.RectangleShape13.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape14
        '
        Me.RectangleShape14.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape14.CornerRadius = 5
        Me.RectangleShape14.Enabled = False
        Me.RectangleShape14.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape14.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape14.Location = New System.Drawing.Point(50, 454)
        Me.RectangleShape14.Name = "RectangleShape14"
        Me.RectangleShape14.Size = New System.Drawing.Size(190, 33)
        '
        'RectangleShape15
        '
        Me.RectangleShape15.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape15.CornerRadius = 5
        Me.RectangleShape15.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape15.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape15.Location = New System.Drawing.Point(281, 6)
        Me.RectangleShape15.Name = "RectangleShape15"
        Me.RectangleShape15.Size = New System.Drawing.Size(58, 304)
        '
        'RectangleShape16
        '
        Me.RectangleShape16.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape16.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape16.CornerRadius = 5
        Me.RectangleShape16.FillColor = System.Drawing.Color.LightSeaGreen
        Me.RectangleShape16.FillGradientColor = System.Drawing.Color.Teal
        Me.RectangleShape16.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.RectangleShape16.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape16.Location = New System.Drawing.Point(279, 4)
        Me.RectangleShape16.Name = "RectangleShape16"
        Me.RectangleShape16.Size = New System.Drawing.Size(62, 308)
        '
        'RectangleShape17
        '
        Me.RectangleShape17.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape17.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape17.CornerRadius = 5
        Me.RectangleShape17.Enabled = False
        Me.RectangleShape17.FillColor = System.Drawing.Color.LightSeaGreen
        Me.RectangleShape17.FillGradientColor = System.Drawing.Color.Teal
        Me.RectangleShape17.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.RectangleShape17.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape17.Location = New System.Drawing.Point(48, 3)
        Me.RectangleShape17.Name = "RectangleShape17"
        Me.RectangleShape17.Size = New System.Drawing.Size(194, 37)
        '
        'RectangleShape18
        '
        Me.RectangleShape18.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape18.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape18.CornerRadius = 5
        Me.RectangleShape18.Enabled = False
        Me.RectangleShape18.FillColor = System.Drawing.Color.LightSeaGreen
        Me.RectangleShape18.FillGradientColor = System.Drawing.Color.Teal
        Me.RectangleShape18.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.RectangleShape18.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape18.Location = New System.Drawing.Point(48, 452)
        Me.RectangleShape18.Name = "RectangleShape18"
        Me.RectangleShape18.Size = New System.Drawing.Size(194, 37)
        '
        'RectangleShape19
        '
        Me.RectangleShape19.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape19.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape19.CornerRadius = 5
        Me.RectangleShape19.Enabled = False
        Me.RectangleShape19.FillColor = System.Drawing.Color.Teal
        Me.RectangleShape19.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape19.Location = New System.Drawing.Point(48, 409)
        Me.RectangleShape19.Name = "RectangleShape19"
        Me.RectangleShape19.Size = New System.Drawing.Size(194, 37)
        '
        'RectangleShape20
        '
        Me.RectangleShape20.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape20.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape20.CornerRadius = 5
        Me.RectangleShape20.Enabled = False
        Me.RectangleShape20.FillColor = System.Drawing.Color.Teal
        Me.RectangleShape20.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape20.Location = New System.Drawing.Point(48, 375)
        Me.RectangleShape20.Name = "RectangleShape20"
        Me.RectangleShape20.Size = New System.Drawing.Size(194, 37)
        '
        'RectangleShape21
        '
        Me.RectangleShape21.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape21.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape21.CornerRadius = 5
        Me.RectangleShape21.Enabled = False
        Me.RectangleShape21.FillColor = System.Drawing.Color.Teal
        Me.RectangleShape21.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape21.Location = New System.Drawing.Point(48, 342)
        Me.RectangleShape21.Name = "RectangleShape21"
        Me.RectangleShape21.Size = New System.Drawing.Size(194, 37)
        '
        'RectangleShape22
        '
        Me.RectangleShape22.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape22.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape22.CornerRadius = 5
        Me.RectangleShape22.Enabled = False
        Me.RectangleShape22.FillColor = System.Drawing.Color.Teal
        Me.RectangleShape22.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape22.Location = New System.Drawing.Point(48, 309)
        Me.RectangleShape22.Name = "RectangleShape22"
        Me.RectangleShape22.Size = New System.Drawing.Size(194, 37)
        '
        'RectangleShape23
        '
        Me.RectangleShape23.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape23.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape23.CornerRadius = 5
        Me.RectangleShape23.Enabled = False
        Me.RectangleShape23.FillColor = System.Drawing.Color.Teal
        Me.RectangleShape23.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape23.Location = New System.Drawing.Point(48, 276)
        Me.RectangleShape23.Name = "RectangleShape23"
        Me.RectangleShape23.Size = New System.Drawing.Size(194, 37)
        '
        'RectangleShape24
        '
        Me.RectangleShape24.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape24.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape24.CornerRadius = 5
        Me.RectangleShape24.Enabled = False
        Me.RectangleShape24.FillColor = System.Drawing.Color.Teal
        Me.RectangleShape24.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape24.Location = New System.Drawing.Point(48, 243)
        Me.RectangleShape24.Name = "RectangleShape24"
        Me.RectangleShape24.Size = New System.Drawing.Size(194, 37)
        '
        'RectangleShape25
        '
        Me.RectangleShape25.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape25.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape25.CornerRadius = 5
        Me.RectangleShape25.Enabled = False
        Me.RectangleShape25.FillColor = System.Drawing.Color.Teal
        Me.RectangleShape25.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape25.Location = New System.Drawing.Point(48, 210)
        Me.RectangleShape25.Name = "RectangleShape25"
        Me.RectangleShape25.Size = New System.Drawing.Size(194, 37)
        '
        'RectangleShape26
        '
        Me.RectangleShape26.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape26.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape26.CornerRadius = 5
        Me.RectangleShape26.Enabled = False
        Me.RectangleShape26.FillColor = System.Drawing.Color.Teal
        Me.RectangleShape26.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape26.Location = New System.Drawing.Point(48, 177)
        Me.RectangleShape26.Name = "RectangleShape26"
        Me.RectangleShape26.Size = New System.Drawing.Size(194, 37)
        '
        'RectangleShape27
        '
        Me.RectangleShape27.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape27.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape27.CornerRadius = 5
        Me.RectangleShape27.Enabled = False
        Me.RectangleShape27.FillColor = System.Drawing.Color.Teal
        Me.RectangleShape27.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape27.Location = New System.Drawing.Point(48, 144)
        Me.RectangleShape27.Name = "RectangleShape27"
        Me.RectangleShape27.Size = New System.Drawing.Size(194, 37)
        '
        'RectangleShape28
        '
        Me.RectangleShape28.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape28.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape28.CornerRadius = 5
        Me.RectangleShape28.Enabled = False
        Me.RectangleShape28.FillColor = System.Drawing.Color.Teal
        Me.RectangleShape28.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape28.Location = New System.Drawing.Point(48, 111)
        Me.RectangleShape28.Name = "RectangleShape28"
        Me.RectangleShape28.Size = New System.Drawing.Size(194, 37)
        '
        'RectangleShape29
        '
        Me.RectangleShape29.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape29.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape29.CornerRadius = 5
        Me.RectangleShape29.Enabled = False
        Me.RectangleShape29.FillColor = System.Drawing.Color.Teal
        Me.RectangleShape29.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape29.Location = New System.Drawing.Point(48, 77)
        Me.RectangleShape29.Name = "RectangleShape29"
        Me.RectangleShape29.Size = New System.Drawing.Size(194, 37)
        '
        'RectangleShape30
        '
        Me.RectangleShape30.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape30.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape30.CornerRadius = 5
        Me.RectangleShape30.Enabled = False
        Me.RectangleShape30.FillColor = System.Drawing.Color.LightSeaGreen
        Me.RectangleShape30.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape30.Location = New System.Drawing.Point(48, 46)
        Me.RectangleShape30.Name = "RectangleShape30"
        Me.RectangleShape30.Size = New System.Drawing.Size(194, 34)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(72, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Code -->"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(82, 464)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Guess -->"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(285, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Colours"
        '
        'Message
        '
        Me.Message.BackColor = System.Drawing.Color.Transparent
        Me.Message.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Message.Location = New System.Drawing.Point(3, 495)
        Me.Message.Name = "Message"
        Me.Message.Size = New System.Drawing.Size(368, 22)
        Me.Message.TabIndex = 22
        Me.Message.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Instructions
        '
        Me.Instructions.BackColor = System.Drawing.SystemColors.Control
        Me.Instructions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Instructions.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Instructions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Instructions.Location = New System.Drawing.Point(267, 319)
        Me.Instructions.Name = "Instructions"
        Me.Instructions.Size = New System.Drawing.Size(89, 23)
        Me.Instructions.TabIndex = 1
        Me.Instructions.Text = "Instructions"
        Me.Instructions.UseVisualStyleBackColor = False
        '
        'PlayModeBox
        '
        Me.PlayModeBox.Controls.Add(Me.Fiendish)
        Me.PlayModeBox.Controls.Add(Me.Difficult)
        Me.PlayModeBox.Controls.Add(Me.Easy)
        Me.PlayModeBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayModeBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayModeBox.Location = New System.Drawing.Point(6, 510)
        Me.PlayModeBox.Name = "PlayModeBox"
        Me.PlayModeBox.Size = New System.Drawing.Size(250, 36)
        Me.PlayModeBox.TabIndex = 24
        Me.PlayModeBox.TabStop = False
        Me.PlayModeBox.Text = "Difficulty"
        '
        'Fiendish
        '
        Me.Fiendish.AutoSize = True
        Me.Fiendish.Location = New System.Drawing.Point(165, 13)
        Me.Fiendish.Name = "Fiendish"
        Me.Fiendish.Size = New System.Drawing.Size(72, 17)
        Me.Fiendish.TabIndex = 2
        Me.Fiendish.Text = "Fiendish"
        Me.Fiendish.UseVisualStyleBackColor = True
        '
        'Difficult
        '
        Me.Difficult.AutoSize = True
        Me.Difficult.Location = New System.Drawing.Point(81, 13)
        Me.Difficult.Name = "Difficult"
        Me.Difficult.Size = New System.Drawing.Size(69, 17)
        Me.Difficult.TabIndex = 1
        Me.Difficult.Text = "Difficult"
        Me.Difficult.UseVisualStyleBackColor = True
        '
        'Easy
        '
        Me.Easy.AutoSize = True
        Me.Easy.Checked = True
        Me.Easy.Location = New System.Drawing.Point(11, 13)
        Me.Easy.Name = "Easy"
        Me.Easy.Size = New System.Drawing.Size(52, 17)
        Me.Easy.TabIndex = 0
        Me.Easy.TabStop = True
        Me.Easy.Text = "Easy"
        Me.Easy.UseVisualStyleBackColor = True
        '
        'Start
        '
        Me.Start.BackColor = System.Drawing.SystemColors.Control
        Me.Start.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Start.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start.Location = New System.Drawing.Point(267, 519)
        Me.Start.Name = "Start"
        Me.Start.Size = New System.Drawing.Size(89, 23)
        Me.Start.TabIndex = 25
        Me.Start.Text = "Start"
        Me.Start.UseVisualStyleBackColor = False
        '
        'Timer
        '
        Me.Timer.Interval = 1000
        '
        'ModeMessage
        '
        Me.ModeMessage.BackColor = System.Drawing.Color.Transparent
        Me.ModeMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeMessage.Location = New System.Drawing.Point(3, 521)
        Me.ModeMessage.Name = "ModeMessage"
        Me.ModeMessage.Size = New System.Drawing.Size(258, 22)
        Me.ModeMessage.TabIndex = 26
        Me.ModeMessage.Visible = False
        '
        'SPB
        '
        Me.SPB.BackColor = System.Drawing.Color.DimGray
        Me.SPB.Location = New System.Drawing.Point(249, 522)
        Me.SPB.Maximum = 100
        Me.SPB.Minimum = 0
        Me.SPB.Name = "SPB"
        Me.SPB.ProgressBarBottomColor = System.Drawing.Color.Green
        Me.SPB.ProgressBarTopColor = System.Drawing.Color.Lime
        Me.SPB.Size = New System.Drawing.Size(118, 13)
        Me.SPB.TabIndex = 27
        Me.SPB.Value = 1
        Me.SPB.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(14, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 390)
        Me.PictureBox1.TabIndex = 28
        Me.PictureBox1.TabStop = False
        '
        'Picture
        '
        Me.Picture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Picture.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture.Enabled = False
        Me.Picture.Image = CType(resources.GetObject("Picture.Image"), System.Drawing.Image)
        Me.Picture.InitialImage = CType(resources.GetObject("Picture.InitialImage"), System.Drawing.Image)
        Me.Picture.Location = New System.Drawing.Point(5, 4)
        Me.Picture.Name = "Picture"
        Me.Picture.Size = New System.Drawing.Size(36, 36)
        Me.Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture.TabIndex = 0
        Me.Picture.TabStop = False
        '
        'Code_Breaker_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.ClientSize = New System.Drawing.Size(374, 555)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Start)
        Me.Controls.Add(Me.SPB)
        Me.Controls.Add(Me.PlayModeBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Instructions)
        Me.Controls.Add(Me.Finish)
        Me.Controls.Add(Me.TryIt)
        Me.Controls.Add(Me.GiveUp)
        Me.Controls.Add(Me.Restart)
        Me.Controls.Add(Me.Picture)
        Me.Controls.Add(Me.Message)
        Me.Controls.Add(Me.ModeMessage)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Code_Breaker_Form"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Code Breaker"
        Me.PlayModeBox.ResumeLayout(False)
        Me.PlayModeBox.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
