Partial Class f演習すうトレともだち
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f演習すうトレともだち))
        Me.GcLabelLv = New GrapeCity.Win.Buttons.GcLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.NumberDisplay = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcLM4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLG10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.BL = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.BR = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculatorDel = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonDecide = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator9 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator8 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator7 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator6 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator5 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator4 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator3 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator2 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator1 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculatorPoint = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator0 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculatorMminus = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLC3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLC2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLC1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLM3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PicOu3 = New System.Windows.Forms.PictureBox()
        Me.PicOu2 = New System.Windows.Forms.PictureBox()
        Me.PicOu1 = New System.Windows.Forms.PictureBox()
        Me.GcLBTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLM2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLM1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLW = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL93 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL91 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLMon10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL83 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel81 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CoinLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel73 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel71 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CoinLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel63 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel61 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CoinLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel53 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel51 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CoinLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel43 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel41 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CoinLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel33 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel31 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CoinLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel23 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel21 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CoinLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CoinLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TimeLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CoinLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.TimeLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Lname = New System.Windows.Forms.Label()
        CType(Me.NumberDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcLabelLv
        '
        Me.GcLabelLv.Font = New System.Drawing.Font("メイリオ", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelLv.Location = New System.Drawing.Point(82, 22)
        Me.GcLabelLv.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelLv.Name = "GcLabelLv"
        Me.GcLabelLv.Size = New System.Drawing.Size(190, 22)
        Me.GcLabelLv.TabIndex = 292
        Me.GcLabelLv.Text = "そろばんのきほん　れべる１1"
        Me.GcLabelLv.TextHAlign = GrapeCity.Win.Common.TextHAlign.Left
        Me.GcLabelLv.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'NumberDisplay
        '
        Me.NumberDisplay.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.NumberDisplay.Fields.IntegerPart.MinDigits = 1
        Me.NumberDisplay.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.NumberDisplay.HideSelection = False
        Me.NumberDisplay.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.NumberDisplay.Location = New System.Drawing.Point(733, 454)
        Me.NumberDisplay.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.NumberDisplay.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumberDisplay.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.NumberDisplay.Name = "NumberDisplay"
        Me.GcShortcut1.SetShortcuts(Me.NumberDisplay, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.NumberDisplay, Me.NumberDisplay, Me.NumberDisplay, Me.NumberDisplay}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.NumberDisplay.ShowRecommendedValue = True
        Me.NumberDisplay.Size = New System.Drawing.Size(73, 24)
        Me.NumberDisplay.TabIndex = 1023
        Me.NumberDisplay.Visible = False
        '
        'GcLM4
        '
        Me.GcLM4.BackColor = System.Drawing.Color.White
        Me.GcLM4.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM4.Location = New System.Drawing.Point(779, 311)
        Me.GcLM4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM4.Name = "GcLM4"
        Me.GcLM4.Size = New System.Drawing.Size(84, 15)
        Me.GcLM4.TabIndex = 1037
        Me.GcLM4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLM4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcShapeHome
        '
        Me.GcShapeHome.ActiveImage = CType(resources.GetObject("GcShapeHome.ActiveImage"), System.Drawing.Image)
        Me.GcShapeHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeHome.DisableImage = CType(resources.GetObject("GcShapeHome.DisableImage"), System.Drawing.Image)
        Me.GcShapeHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeHome.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeHome.ForeColor = System.Drawing.Color.White
        Me.GcShapeHome.HoverImage = CType(resources.GetObject("GcShapeHome.HoverImage"), System.Drawing.Image)
        Me.GcShapeHome.Location = New System.Drawing.Point(915, 15)
        Me.GcShapeHome.Name = "GcShapeHome"
        Me.GcShapeHome.NormalImage = CType(resources.GetObject("GcShapeHome.NormalImage"), System.Drawing.Image)
        Me.GcShapeHome.PressedImage = CType(resources.GetObject("GcShapeHome.PressedImage"), System.Drawing.Image)
        Me.GcShapeHome.Size = New System.Drawing.Size(30, 30)
        Me.GcShapeHome.TabIndex = 1036
        Me.GcShapeHome.TabStop = False
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = True
        '
        'GcLG10
        '
        Me.GcLG10.BackColor = System.Drawing.Color.White
        Me.GcLG10.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG10.Location = New System.Drawing.Point(425, 430)
        Me.GcLG10.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG10.Name = "GcLG10"
        Me.GcLG10.Size = New System.Drawing.Size(30, 30)
        Me.GcLG10.TabIndex = 1035
        Me.GcLG10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLG10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLG9
        '
        Me.GcLG9.BackColor = System.Drawing.Color.White
        Me.GcLG9.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG9.Location = New System.Drawing.Point(425, 396)
        Me.GcLG9.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG9.Name = "GcLG9"
        Me.GcLG9.Size = New System.Drawing.Size(30, 30)
        Me.GcLG9.TabIndex = 1034
        Me.GcLG9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLG9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLG8
        '
        Me.GcLG8.BackColor = System.Drawing.Color.White
        Me.GcLG8.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG8.Location = New System.Drawing.Point(425, 362)
        Me.GcLG8.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG8.Name = "GcLG8"
        Me.GcLG8.Size = New System.Drawing.Size(30, 30)
        Me.GcLG8.TabIndex = 1033
        Me.GcLG8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLG8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLG7
        '
        Me.GcLG7.BackColor = System.Drawing.Color.White
        Me.GcLG7.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG7.Location = New System.Drawing.Point(425, 328)
        Me.GcLG7.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG7.Name = "GcLG7"
        Me.GcLG7.Size = New System.Drawing.Size(30, 30)
        Me.GcLG7.TabIndex = 1032
        Me.GcLG7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLG7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLG6
        '
        Me.GcLG6.BackColor = System.Drawing.Color.White
        Me.GcLG6.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG6.Location = New System.Drawing.Point(425, 294)
        Me.GcLG6.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG6.Name = "GcLG6"
        Me.GcLG6.Size = New System.Drawing.Size(30, 30)
        Me.GcLG6.TabIndex = 1031
        Me.GcLG6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLG6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLG5
        '
        Me.GcLG5.BackColor = System.Drawing.Color.White
        Me.GcLG5.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG5.Location = New System.Drawing.Point(425, 260)
        Me.GcLG5.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG5.Name = "GcLG5"
        Me.GcLG5.Size = New System.Drawing.Size(30, 30)
        Me.GcLG5.TabIndex = 1030
        Me.GcLG5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLG5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLG4
        '
        Me.GcLG4.BackColor = System.Drawing.Color.White
        Me.GcLG4.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG4.Location = New System.Drawing.Point(425, 226)
        Me.GcLG4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG4.Name = "GcLG4"
        Me.GcLG4.Size = New System.Drawing.Size(30, 30)
        Me.GcLG4.TabIndex = 1029
        Me.GcLG4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLG4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLG3
        '
        Me.GcLG3.BackColor = System.Drawing.Color.White
        Me.GcLG3.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG3.Location = New System.Drawing.Point(425, 193)
        Me.GcLG3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG3.Name = "GcLG3"
        Me.GcLG3.Size = New System.Drawing.Size(30, 30)
        Me.GcLG3.TabIndex = 1028
        Me.GcLG3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLG3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLG2
        '
        Me.GcLG2.BackColor = System.Drawing.Color.White
        Me.GcLG2.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG2.Location = New System.Drawing.Point(425, 159)
        Me.GcLG2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG2.Name = "GcLG2"
        Me.GcLG2.Size = New System.Drawing.Size(30, 30)
        Me.GcLG2.TabIndex = 1027
        Me.GcLG2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLG2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLG1
        '
        Me.GcLG1.BackColor = System.Drawing.Color.White
        Me.GcLG1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG1.Location = New System.Drawing.Point(425, 125)
        Me.GcLG1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG1.Name = "GcLG1"
        Me.GcLG1.Size = New System.Drawing.Size(30, 30)
        Me.GcLG1.TabIndex = 1026
        Me.GcLG1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLG1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'BL
        '
        Me.BL.ActiveImage = CType(resources.GetObject("BL.ActiveImage"), System.Drawing.Image)
        Me.BL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BL.DisableImage = CType(resources.GetObject("BL.DisableImage"), System.Drawing.Image)
        Me.BL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BL.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.BL.ForeColor = System.Drawing.Color.White
        Me.BL.HoverImage = CType(resources.GetObject("BL.HoverImage"), System.Drawing.Image)
        Me.BL.Location = New System.Drawing.Point(205, 480)
        Me.BL.Name = "BL"
        Me.BL.NormalImage = CType(resources.GetObject("BL.NormalImage"), System.Drawing.Image)
        Me.BL.PressedImage = CType(resources.GetObject("BL.PressedImage"), System.Drawing.Image)
        Me.BL.Size = New System.Drawing.Size(125, 40)
        Me.BL.TabIndex = 1025
        Me.BL.TabStop = False
        Me.BL.Text = "⇐"
        Me.BL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BL.UseVisualStyleBackColor = True
        Me.BL.Visible = False
        '
        'BR
        '
        Me.BR.ActiveImage = CType(resources.GetObject("BR.ActiveImage"), System.Drawing.Image)
        Me.BR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BR.DisableImage = CType(resources.GetObject("BR.DisableImage"), System.Drawing.Image)
        Me.BR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BR.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.BR.ForeColor = System.Drawing.Color.White
        Me.BR.HoverImage = CType(resources.GetObject("BR.HoverImage"), System.Drawing.Image)
        Me.BR.Location = New System.Drawing.Point(330, 480)
        Me.BR.Name = "BR"
        Me.BR.NormalImage = CType(resources.GetObject("BR.NormalImage"), System.Drawing.Image)
        Me.BR.PressedImage = CType(resources.GetObject("BR.PressedImage"), System.Drawing.Image)
        Me.BR.Size = New System.Drawing.Size(125, 40)
        Me.BR.TabIndex = 1024
        Me.BR.TabStop = False
        Me.BR.Text = "⇒"
        Me.BR.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BR.UseVisualStyleBackColor = True
        Me.BR.Visible = False
        '
        'GcButtonCalculatorDel
        '
        Me.GcButtonCalculatorDel.ActiveImage = CType(resources.GetObject("GcButtonCalculatorDel.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculatorDel.DisableImage = CType(resources.GetObject("GcButtonCalculatorDel.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculatorDel.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculatorDel.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculatorDel.HoverImage = CType(resources.GetObject("GcButtonCalculatorDel.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.Location = New System.Drawing.Point(670, 301)
        Me.GcButtonCalculatorDel.Name = "GcButtonCalculatorDel"
        Me.GcButtonCalculatorDel.NormalImage = CType(resources.GetObject("GcButtonCalculatorDel.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.PressedImage = CType(resources.GetObject("GcButtonCalculatorDel.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorDel.TabIndex = 1022
        Me.GcButtonCalculatorDel.TabStop = False
        Me.GcButtonCalculatorDel.Text = "けす"
        Me.GcButtonCalculatorDel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorDel.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorDel.Visible = False
        '
        'GcButtonDecide
        '
        Me.GcButtonDecide.ActiveImage = CType(resources.GetObject("GcButtonDecide.ActiveImage"), System.Drawing.Image)
        Me.GcButtonDecide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonDecide.DisableImage = CType(resources.GetObject("GcButtonDecide.DisableImage"), System.Drawing.Image)
        Me.GcButtonDecide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonDecide.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonDecide.ForeColor = System.Drawing.Color.White
        Me.GcButtonDecide.HoverImage = CType(resources.GetObject("GcButtonDecide.HoverImage"), System.Drawing.Image)
        Me.GcButtonDecide.Location = New System.Drawing.Point(672, 337)
        Me.GcButtonDecide.Name = "GcButtonDecide"
        Me.GcButtonDecide.NormalImage = CType(resources.GetObject("GcButtonDecide.NormalImage"), System.Drawing.Image)
        Me.GcButtonDecide.PressedImage = CType(resources.GetObject("GcButtonDecide.PressedImage"), System.Drawing.Image)
        Me.GcButtonDecide.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonDecide.TabIndex = 1021
        Me.GcButtonDecide.TabStop = False
        Me.GcButtonDecide.Text = "けってい"
        Me.GcButtonDecide.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonDecide.UseVisualStyleBackColor = True
        Me.GcButtonDecide.Visible = False
        '
        'GcButtonCalculator
        '
        Me.GcButtonCalculator.ActiveImage = CType(resources.GetObject("GcButtonCalculator.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator.DisableImage = CType(resources.GetObject("GcButtonCalculator.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator.HoverImage = CType(resources.GetObject("GcButtonCalculator.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator.Location = New System.Drawing.Point(827, 333)
        Me.GcButtonCalculator.Name = "GcButtonCalculator"
        Me.GcButtonCalculator.NormalImage = CType(resources.GetObject("GcButtonCalculator.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator.PressedImage = CType(resources.GetObject("GcButtonCalculator.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator.Size = New System.Drawing.Size(40, 43)
        Me.GcButtonCalculator.TabIndex = 1020
        Me.GcButtonCalculator.TabStop = False
        Me.GcButtonCalculator.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator.UseVisualStyleBackColor = True
        Me.GcButtonCalculator.Visible = False
        '
        'GcButtonCalculator9
        '
        Me.GcButtonCalculator9.ActiveImage = CType(resources.GetObject("GcButtonCalculator9.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator9.DisableImage = CType(resources.GetObject("GcButtonCalculator9.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator9.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator9.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator9.HoverImage = CType(resources.GetObject("GcButtonCalculator9.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.Location = New System.Drawing.Point(764, 208)
        Me.GcButtonCalculator9.Name = "GcButtonCalculator9"
        Me.GcButtonCalculator9.NormalImage = CType(resources.GetObject("GcButtonCalculator9.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.PressedImage = CType(resources.GetObject("GcButtonCalculator9.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator9.TabIndex = 1019
        Me.GcButtonCalculator9.TabStop = False
        Me.GcButtonCalculator9.Text = "9"
        Me.GcButtonCalculator9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator9.UseVisualStyleBackColor = True
        Me.GcButtonCalculator9.Visible = False
        '
        'GcButtonCalculator8
        '
        Me.GcButtonCalculator8.ActiveImage = CType(resources.GetObject("GcButtonCalculator8.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator8.DisableImage = CType(resources.GetObject("GcButtonCalculator8.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator8.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator8.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator8.HoverImage = CType(resources.GetObject("GcButtonCalculator8.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.Location = New System.Drawing.Point(733, 208)
        Me.GcButtonCalculator8.Name = "GcButtonCalculator8"
        Me.GcButtonCalculator8.NormalImage = CType(resources.GetObject("GcButtonCalculator8.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.PressedImage = CType(resources.GetObject("GcButtonCalculator8.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator8.TabIndex = 1018
        Me.GcButtonCalculator8.TabStop = False
        Me.GcButtonCalculator8.Text = "8"
        Me.GcButtonCalculator8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator8.UseVisualStyleBackColor = True
        Me.GcButtonCalculator8.Visible = False
        '
        'GcButtonCalculator7
        '
        Me.GcButtonCalculator7.ActiveImage = CType(resources.GetObject("GcButtonCalculator7.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator7.DisableImage = CType(resources.GetObject("GcButtonCalculator7.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator7.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator7.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator7.HoverImage = CType(resources.GetObject("GcButtonCalculator7.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.Location = New System.Drawing.Point(702, 208)
        Me.GcButtonCalculator7.Name = "GcButtonCalculator7"
        Me.GcButtonCalculator7.NormalImage = CType(resources.GetObject("GcButtonCalculator7.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.PressedImage = CType(resources.GetObject("GcButtonCalculator7.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator7.TabIndex = 1017
        Me.GcButtonCalculator7.TabStop = False
        Me.GcButtonCalculator7.Text = "7"
        Me.GcButtonCalculator7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator7.UseVisualStyleBackColor = True
        Me.GcButtonCalculator7.Visible = False
        '
        'GcButtonCalculator6
        '
        Me.GcButtonCalculator6.ActiveImage = CType(resources.GetObject("GcButtonCalculator6.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator6.DisableImage = CType(resources.GetObject("GcButtonCalculator6.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator6.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator6.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator6.HoverImage = CType(resources.GetObject("GcButtonCalculator6.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.Location = New System.Drawing.Point(764, 239)
        Me.GcButtonCalculator6.Name = "GcButtonCalculator6"
        Me.GcButtonCalculator6.NormalImage = CType(resources.GetObject("GcButtonCalculator6.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.PressedImage = CType(resources.GetObject("GcButtonCalculator6.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator6.TabIndex = 1016
        Me.GcButtonCalculator6.TabStop = False
        Me.GcButtonCalculator6.Text = "6"
        Me.GcButtonCalculator6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator6.UseVisualStyleBackColor = True
        Me.GcButtonCalculator6.Visible = False
        '
        'GcButtonCalculator5
        '
        Me.GcButtonCalculator5.ActiveImage = CType(resources.GetObject("GcButtonCalculator5.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator5.DisableImage = CType(resources.GetObject("GcButtonCalculator5.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator5.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator5.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator5.HoverImage = CType(resources.GetObject("GcButtonCalculator5.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.Location = New System.Drawing.Point(733, 239)
        Me.GcButtonCalculator5.Name = "GcButtonCalculator5"
        Me.GcButtonCalculator5.NormalImage = CType(resources.GetObject("GcButtonCalculator5.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.PressedImage = CType(resources.GetObject("GcButtonCalculator5.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator5.TabIndex = 1015
        Me.GcButtonCalculator5.TabStop = False
        Me.GcButtonCalculator5.Text = "5"
        Me.GcButtonCalculator5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator5.UseVisualStyleBackColor = True
        Me.GcButtonCalculator5.Visible = False
        '
        'GcButtonCalculator4
        '
        Me.GcButtonCalculator4.ActiveImage = CType(resources.GetObject("GcButtonCalculator4.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator4.DisableImage = CType(resources.GetObject("GcButtonCalculator4.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator4.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator4.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator4.HoverImage = CType(resources.GetObject("GcButtonCalculator4.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.Location = New System.Drawing.Point(702, 239)
        Me.GcButtonCalculator4.Name = "GcButtonCalculator4"
        Me.GcButtonCalculator4.NormalImage = CType(resources.GetObject("GcButtonCalculator4.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.PressedImage = CType(resources.GetObject("GcButtonCalculator4.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator4.TabIndex = 1014
        Me.GcButtonCalculator4.TabStop = False
        Me.GcButtonCalculator4.Text = "4"
        Me.GcButtonCalculator4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator4.UseVisualStyleBackColor = True
        Me.GcButtonCalculator4.Visible = False
        '
        'GcButtonCalculator3
        '
        Me.GcButtonCalculator3.ActiveImage = CType(resources.GetObject("GcButtonCalculator3.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator3.DisableImage = CType(resources.GetObject("GcButtonCalculator3.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator3.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator3.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator3.HoverImage = CType(resources.GetObject("GcButtonCalculator3.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.Location = New System.Drawing.Point(764, 270)
        Me.GcButtonCalculator3.Name = "GcButtonCalculator3"
        Me.GcButtonCalculator3.NormalImage = CType(resources.GetObject("GcButtonCalculator3.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.PressedImage = CType(resources.GetObject("GcButtonCalculator3.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator3.TabIndex = 1013
        Me.GcButtonCalculator3.TabStop = False
        Me.GcButtonCalculator3.Text = "3"
        Me.GcButtonCalculator3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator3.UseVisualStyleBackColor = True
        Me.GcButtonCalculator3.Visible = False
        '
        'GcButtonCalculator2
        '
        Me.GcButtonCalculator2.ActiveImage = CType(resources.GetObject("GcButtonCalculator2.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator2.DisableImage = CType(resources.GetObject("GcButtonCalculator2.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator2.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator2.HoverImage = CType(resources.GetObject("GcButtonCalculator2.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.Location = New System.Drawing.Point(733, 270)
        Me.GcButtonCalculator2.Name = "GcButtonCalculator2"
        Me.GcButtonCalculator2.NormalImage = CType(resources.GetObject("GcButtonCalculator2.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.PressedImage = CType(resources.GetObject("GcButtonCalculator2.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator2.TabIndex = 1012
        Me.GcButtonCalculator2.TabStop = False
        Me.GcButtonCalculator2.Text = "2"
        Me.GcButtonCalculator2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator2.UseVisualStyleBackColor = True
        Me.GcButtonCalculator2.Visible = False
        '
        'GcButtonCalculator1
        '
        Me.GcButtonCalculator1.ActiveImage = CType(resources.GetObject("GcButtonCalculator1.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator1.DisableImage = CType(resources.GetObject("GcButtonCalculator1.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator1.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator1.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator1.HoverImage = CType(resources.GetObject("GcButtonCalculator1.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.Location = New System.Drawing.Point(702, 270)
        Me.GcButtonCalculator1.Name = "GcButtonCalculator1"
        Me.GcButtonCalculator1.NormalImage = CType(resources.GetObject("GcButtonCalculator1.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.PressedImage = CType(resources.GetObject("GcButtonCalculator1.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator1.TabIndex = 1011
        Me.GcButtonCalculator1.TabStop = False
        Me.GcButtonCalculator1.Text = "1"
        Me.GcButtonCalculator1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator1.UseVisualStyleBackColor = True
        Me.GcButtonCalculator1.Visible = False
        '
        'GcButtonCalculatorPoint
        '
        Me.GcButtonCalculatorPoint.ActiveImage = CType(resources.GetObject("GcButtonCalculatorPoint.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculatorPoint.DisableImage = CType(resources.GetObject("GcButtonCalculatorPoint.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculatorPoint.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculatorPoint.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculatorPoint.HoverImage = CType(resources.GetObject("GcButtonCalculatorPoint.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.Location = New System.Drawing.Point(764, 301)
        Me.GcButtonCalculatorPoint.Name = "GcButtonCalculatorPoint"
        Me.GcButtonCalculatorPoint.NormalImage = CType(resources.GetObject("GcButtonCalculatorPoint.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.PressedImage = CType(resources.GetObject("GcButtonCalculatorPoint.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorPoint.TabIndex = 1010
        Me.GcButtonCalculatorPoint.TabStop = False
        Me.GcButtonCalculatorPoint.Text = "."
        Me.GcButtonCalculatorPoint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorPoint.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorPoint.Visible = False
        '
        'GcButtonCalculator0
        '
        Me.GcButtonCalculator0.ActiveImage = CType(resources.GetObject("GcButtonCalculator0.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator0.DisableImage = CType(resources.GetObject("GcButtonCalculator0.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator0.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator0.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator0.HoverImage = CType(resources.GetObject("GcButtonCalculator0.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.Location = New System.Drawing.Point(733, 301)
        Me.GcButtonCalculator0.Name = "GcButtonCalculator0"
        Me.GcButtonCalculator0.NormalImage = CType(resources.GetObject("GcButtonCalculator0.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.PressedImage = CType(resources.GetObject("GcButtonCalculator0.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator0.TabIndex = 1009
        Me.GcButtonCalculator0.TabStop = False
        Me.GcButtonCalculator0.Text = "0"
        Me.GcButtonCalculator0.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator0.UseVisualStyleBackColor = True
        Me.GcButtonCalculator0.Visible = False
        '
        'GcButtonCalculatorMminus
        '
        Me.GcButtonCalculatorMminus.ActiveImage = CType(resources.GetObject("GcButtonCalculatorMminus.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculatorMminus.DisableImage = CType(resources.GetObject("GcButtonCalculatorMminus.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculatorMminus.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculatorMminus.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculatorMminus.HoverImage = CType(resources.GetObject("GcButtonCalculatorMminus.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.Location = New System.Drawing.Point(702, 301)
        Me.GcButtonCalculatorMminus.Name = "GcButtonCalculatorMminus"
        Me.GcButtonCalculatorMminus.NormalImage = CType(resources.GetObject("GcButtonCalculatorMminus.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.PressedImage = CType(resources.GetObject("GcButtonCalculatorMminus.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorMminus.TabIndex = 1008
        Me.GcButtonCalculatorMminus.TabStop = False
        Me.GcButtonCalculatorMminus.Text = "-"
        Me.GcButtonCalculatorMminus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorMminus.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorMminus.Visible = False
        '
        'GcLC3
        '
        Me.GcLC3.BackColor = System.Drawing.Color.Red
        Me.GcLC3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLC3.ForeColor = System.Drawing.Color.White
        Me.GcLC3.Location = New System.Drawing.Point(712, 275)
        Me.GcLC3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLC3.Name = "GcLC3"
        Me.GcLC3.Size = New System.Drawing.Size(45, 18)
        Me.GcLC3.TabIndex = 1007
        Me.GcLC3.Text = "クリア"
        Me.GcLC3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLC3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        Me.GcLC3.Visible = False
        '
        'GcLC2
        '
        Me.GcLC2.BackColor = System.Drawing.Color.Red
        Me.GcLC2.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLC2.ForeColor = System.Drawing.Color.White
        Me.GcLC2.Location = New System.Drawing.Point(712, 230)
        Me.GcLC2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLC2.Name = "GcLC2"
        Me.GcLC2.Size = New System.Drawing.Size(45, 18)
        Me.GcLC2.TabIndex = 1006
        Me.GcLC2.Text = "クリア"
        Me.GcLC2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLC2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        Me.GcLC2.Visible = False
        '
        'GcLC1
        '
        Me.GcLC1.BackColor = System.Drawing.Color.Red
        Me.GcLC1.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLC1.ForeColor = System.Drawing.Color.White
        Me.GcLC1.Location = New System.Drawing.Point(712, 185)
        Me.GcLC1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLC1.Name = "GcLC1"
        Me.GcLC1.Size = New System.Drawing.Size(45, 18)
        Me.GcLC1.TabIndex = 1005
        Me.GcLC1.Text = "クリア"
        Me.GcLC1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLC1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        Me.GcLC1.Visible = False
        '
        'GcLM3
        '
        Me.GcLM3.BackColor = System.Drawing.Color.White
        Me.GcLM3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM3.Location = New System.Drawing.Point(688, 311)
        Me.GcLM3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM3.Name = "GcLM3"
        Me.GcLM3.Size = New System.Drawing.Size(84, 15)
        Me.GcLM3.TabIndex = 1004
        Me.GcLM3.Text = "さいこうタイム"
        Me.GcLM3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLM3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLline4
        '
        Me.GcLline4.BackColor = System.Drawing.Color.White
        Me.GcLline4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLline4.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLline4.Location = New System.Drawing.Point(674, 356)
        Me.GcLline4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLline4.Name = "GcLline4"
        Me.GcLline4.Size = New System.Drawing.Size(189, 1)
        Me.GcLline4.TabIndex = 1003
        Me.GcLline4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLline4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLline3
        '
        Me.GcLline3.BackColor = System.Drawing.Color.White
        Me.GcLline3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLline3.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLline3.Location = New System.Drawing.Point(674, 299)
        Me.GcLline3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLline3.Name = "GcLline3"
        Me.GcLline3.Size = New System.Drawing.Size(189, 1)
        Me.GcLline3.TabIndex = 1002
        Me.GcLline3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLline3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLline2
        '
        Me.GcLline2.BackColor = System.Drawing.Color.White
        Me.GcLline2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLline2.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLline2.Location = New System.Drawing.Point(674, 254)
        Me.GcLline2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLline2.Name = "GcLline2"
        Me.GcLline2.Size = New System.Drawing.Size(189, 1)
        Me.GcLline2.TabIndex = 1001
        Me.GcLline2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLline2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLline1
        '
        Me.GcLline1.BackColor = System.Drawing.Color.White
        Me.GcLline1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLline1.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLline1.Location = New System.Drawing.Point(674, 209)
        Me.GcLline1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLline1.Name = "GcLline1"
        Me.GcLline1.Size = New System.Drawing.Size(189, 1)
        Me.GcLline1.TabIndex = 1000
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'PicOu3
        '
        Me.PicOu3.Image = My.Resources.Resources.王冠小_銅
        Me.PicOu3.Location = New System.Drawing.Point(680, 268)
        Me.PicOu3.Name = "PicOu3"
        Me.PicOu3.Size = New System.Drawing.Size(30, 30)
        Me.PicOu3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu3.TabIndex = 999
        Me.PicOu3.TabStop = False
        '
        'PicOu2
        '
        Me.PicOu2.Image = My.Resources.Resources.王冠小_銀
        Me.PicOu2.Location = New System.Drawing.Point(680, 223)
        Me.PicOu2.Name = "PicOu2"
        Me.PicOu2.Size = New System.Drawing.Size(30, 30)
        Me.PicOu2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu2.TabIndex = 998
        Me.PicOu2.TabStop = False
        '
        'PicOu1
        '
        Me.PicOu1.Image = My.Resources.Resources.王冠小_金
        Me.PicOu1.Location = New System.Drawing.Point(680, 178)
        Me.PicOu1.Name = "PicOu1"
        Me.PicOu1.Size = New System.Drawing.Size(30, 30)
        Me.PicOu1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu1.TabIndex = 997
        Me.PicOu1.TabStop = False
        '
        'GcLBTime
        '
        Me.GcLBTime.BackColor = System.Drawing.Color.White
        Me.GcLBTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLBTime.Location = New System.Drawing.Point(695, 323)
        Me.GcLBTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLBTime.Name = "GcLBTime"
        Me.GcLBTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLBTime.TabIndex = 996
        Me.GcLBTime.Text = "0.00秒"
        Me.GcLBTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLBTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLTime3
        '
        Me.GcLTime3.BackColor = System.Drawing.Color.White
        Me.GcLTime3.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime3.Location = New System.Drawing.Point(695, 268)
        Me.GcLTime3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime3.Name = "GcLTime3"
        Me.GcLTime3.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime3.TabIndex = 995
        Me.GcLTime3.Text = "0.00秒"
        Me.GcLTime3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLTime2
        '
        Me.GcLTime2.BackColor = System.Drawing.Color.White
        Me.GcLTime2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime2.Location = New System.Drawing.Point(695, 223)
        Me.GcLTime2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime2.Name = "GcLTime2"
        Me.GcLTime2.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime2.TabIndex = 994
        Me.GcLTime2.Text = "0.00秒"
        Me.GcLTime2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLTime1
        '
        Me.GcLTime1.BackColor = System.Drawing.Color.White
        Me.GcLTime1.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime1.Location = New System.Drawing.Point(695, 178)
        Me.GcLTime1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime1.Name = "GcLTime1"
        Me.GcLTime1.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime1.TabIndex = 993
        Me.GcLTime1.Text = "0.00秒"
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLM2
        '
        Me.GcLM2.BackColor = System.Drawing.Color.White
        Me.GcLM2.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM2.Location = New System.Drawing.Point(674, 151)
        Me.GcLM2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM2.Name = "GcLM2"
        Me.GcLM2.Size = New System.Drawing.Size(189, 20)
        Me.GcLM2.TabIndex = 992
        Me.GcLM2.Text = "かくとくをめざそう"
        Me.GcLM2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLM2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLM1
        '
        Me.GcLM1.BackColor = System.Drawing.Color.White
        Me.GcLM1.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM1.Location = New System.Drawing.Point(674, 132)
        Me.GcLM1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM1.Name = "GcLM1"
        Me.GcLM1.Size = New System.Drawing.Size(189, 20)
        Me.GcLM1.TabIndex = 991
        Me.GcLM1.Text = "きんのおうかん"
        Me.GcLM1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLM1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLW
        '
        Me.GcLW.BackColor = System.Drawing.Color.White
        Me.GcLW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLW.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLW.Location = New System.Drawing.Point(670, 125)
        Me.GcLW.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLW.Name = "GcLW"
        Me.GcLW.Size = New System.Drawing.Size(200, 240)
        Me.GcLW.TabIndex = 990
        Me.GcLW.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLW.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL10
        '
        Me.GcL10.BackColor = System.Drawing.Color.White
        Me.GcL10.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL10.Location = New System.Drawing.Point(384, 430)
        Me.GcL10.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL10.Name = "GcL10"
        Me.GcL10.Size = New System.Drawing.Size(30, 30)
        Me.GcL10.TabIndex = 989
        Me.GcL10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL93
        '
        Me.GcL93.BackColor = System.Drawing.Color.White
        Me.GcL93.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL93.Location = New System.Drawing.Point(350, 430)
        Me.GcL93.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL93.Name = "GcL93"
        Me.GcL93.Size = New System.Drawing.Size(30, 30)
        Me.GcL93.TabIndex = 988
        Me.GcL93.Text = "＝"
        Me.GcL93.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL93.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLAnswer10
        '
        Me.GcLAnswer10.BackColor = System.Drawing.Color.White
        Me.GcLAnswer10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer10.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer10.Location = New System.Drawing.Point(316, 430)
        Me.GcLAnswer10.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer10.Name = "GcLAnswer10"
        Me.GcLAnswer10.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer10.TabIndex = 987
        Me.GcLAnswer10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLAnswer10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL91
        '
        Me.GcL91.BackColor = System.Drawing.Color.White
        Me.GcL91.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL91.Location = New System.Drawing.Point(282, 430)
        Me.GcL91.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL91.Name = "GcL91"
        Me.GcL91.Size = New System.Drawing.Size(30, 30)
        Me.GcL91.TabIndex = 986
        Me.GcL91.Text = "＋"
        Me.GcL91.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL91.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLMon10
        '
        Me.GcLMon10.BackColor = System.Drawing.Color.White
        Me.GcLMon10.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLMon10.Location = New System.Drawing.Point(248, 430)
        Me.GcLMon10.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLMon10.Name = "GcLMon10"
        Me.GcLMon10.Size = New System.Drawing.Size(30, 30)
        Me.GcLMon10.TabIndex = 985
        Me.GcLMon10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLMon10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL9
        '
        Me.GcL9.BackColor = System.Drawing.Color.White
        Me.GcL9.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL9.Location = New System.Drawing.Point(384, 396)
        Me.GcL9.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL9.Name = "GcL9"
        Me.GcL9.Size = New System.Drawing.Size(30, 30)
        Me.GcL9.TabIndex = 984
        Me.GcL9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL83
        '
        Me.GcL83.BackColor = System.Drawing.Color.White
        Me.GcL83.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL83.Location = New System.Drawing.Point(350, 396)
        Me.GcL83.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL83.Name = "GcL83"
        Me.GcL83.Size = New System.Drawing.Size(30, 30)
        Me.GcL83.TabIndex = 983
        Me.GcL83.Text = "＝"
        Me.GcL83.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL83.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLAnswer9
        '
        Me.GcLAnswer9.BackColor = System.Drawing.Color.White
        Me.GcLAnswer9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer9.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer9.Location = New System.Drawing.Point(316, 396)
        Me.GcLAnswer9.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer9.Name = "GcLAnswer9"
        Me.GcLAnswer9.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer9.TabIndex = 982
        Me.GcLAnswer9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLAnswer9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel81
        '
        Me.ProblemLabel81.BackColor = System.Drawing.Color.White
        Me.ProblemLabel81.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel81.Location = New System.Drawing.Point(282, 396)
        Me.ProblemLabel81.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel81.Name = "ProblemLabel81"
        Me.ProblemLabel81.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel81.TabIndex = 981
        Me.ProblemLabel81.Text = "＋"
        Me.ProblemLabel81.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel81.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'CoinLabel9
        '
        Me.CoinLabel9.BackColor = System.Drawing.Color.White
        Me.CoinLabel9.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CoinLabel9.Location = New System.Drawing.Point(248, 396)
        Me.CoinLabel9.Margin = New System.Windows.Forms.Padding(0)
        Me.CoinLabel9.Name = "CoinLabel9"
        Me.CoinLabel9.Size = New System.Drawing.Size(30, 30)
        Me.CoinLabel9.TabIndex = 980
        Me.CoinLabel9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.CoinLabel9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel8
        '
        Me.ProblemLabel8.BackColor = System.Drawing.Color.White
        Me.ProblemLabel8.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel8.Location = New System.Drawing.Point(384, 362)
        Me.ProblemLabel8.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel8.Name = "ProblemLabel8"
        Me.ProblemLabel8.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel8.TabIndex = 979
        Me.ProblemLabel8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel73
        '
        Me.ProblemLabel73.BackColor = System.Drawing.Color.White
        Me.ProblemLabel73.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel73.Location = New System.Drawing.Point(350, 362)
        Me.ProblemLabel73.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel73.Name = "ProblemLabel73"
        Me.ProblemLabel73.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel73.TabIndex = 978
        Me.ProblemLabel73.Text = "＝"
        Me.ProblemLabel73.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel73.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLAnswer8
        '
        Me.GcLAnswer8.BackColor = System.Drawing.Color.White
        Me.GcLAnswer8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer8.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer8.Location = New System.Drawing.Point(316, 362)
        Me.GcLAnswer8.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer8.Name = "GcLAnswer8"
        Me.GcLAnswer8.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer8.TabIndex = 977
        Me.GcLAnswer8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLAnswer8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel71
        '
        Me.ProblemLabel71.BackColor = System.Drawing.Color.White
        Me.ProblemLabel71.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel71.Location = New System.Drawing.Point(282, 362)
        Me.ProblemLabel71.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel71.Name = "ProblemLabel71"
        Me.ProblemLabel71.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel71.TabIndex = 976
        Me.ProblemLabel71.Text = "＋"
        Me.ProblemLabel71.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel71.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'CoinLabel8
        '
        Me.CoinLabel8.BackColor = System.Drawing.Color.White
        Me.CoinLabel8.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CoinLabel8.Location = New System.Drawing.Point(248, 362)
        Me.CoinLabel8.Margin = New System.Windows.Forms.Padding(0)
        Me.CoinLabel8.Name = "CoinLabel8"
        Me.CoinLabel8.Size = New System.Drawing.Size(30, 30)
        Me.CoinLabel8.TabIndex = 975
        Me.CoinLabel8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.CoinLabel8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel7
        '
        Me.ProblemLabel7.BackColor = System.Drawing.Color.White
        Me.ProblemLabel7.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel7.Location = New System.Drawing.Point(384, 328)
        Me.ProblemLabel7.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel7.Name = "ProblemLabel7"
        Me.ProblemLabel7.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel7.TabIndex = 974
        Me.ProblemLabel7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel63
        '
        Me.ProblemLabel63.BackColor = System.Drawing.Color.White
        Me.ProblemLabel63.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel63.Location = New System.Drawing.Point(350, 328)
        Me.ProblemLabel63.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel63.Name = "ProblemLabel63"
        Me.ProblemLabel63.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel63.TabIndex = 973
        Me.ProblemLabel63.Text = "＝"
        Me.ProblemLabel63.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel63.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLAnswer7
        '
        Me.GcLAnswer7.BackColor = System.Drawing.Color.White
        Me.GcLAnswer7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer7.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer7.Location = New System.Drawing.Point(316, 328)
        Me.GcLAnswer7.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer7.Name = "GcLAnswer7"
        Me.GcLAnswer7.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer7.TabIndex = 972
        Me.GcLAnswer7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLAnswer7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel61
        '
        Me.ProblemLabel61.BackColor = System.Drawing.Color.White
        Me.ProblemLabel61.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel61.Location = New System.Drawing.Point(282, 328)
        Me.ProblemLabel61.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel61.Name = "ProblemLabel61"
        Me.ProblemLabel61.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel61.TabIndex = 971
        Me.ProblemLabel61.Text = "＋"
        Me.ProblemLabel61.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel61.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'CoinLabel7
        '
        Me.CoinLabel7.BackColor = System.Drawing.Color.White
        Me.CoinLabel7.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CoinLabel7.Location = New System.Drawing.Point(248, 328)
        Me.CoinLabel7.Margin = New System.Windows.Forms.Padding(0)
        Me.CoinLabel7.Name = "CoinLabel7"
        Me.CoinLabel7.Size = New System.Drawing.Size(30, 30)
        Me.CoinLabel7.TabIndex = 970
        Me.CoinLabel7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.CoinLabel7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel6
        '
        Me.ProblemLabel6.BackColor = System.Drawing.Color.White
        Me.ProblemLabel6.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel6.Location = New System.Drawing.Point(384, 294)
        Me.ProblemLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel6.Name = "ProblemLabel6"
        Me.ProblemLabel6.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel6.TabIndex = 969
        Me.ProblemLabel6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel53
        '
        Me.ProblemLabel53.BackColor = System.Drawing.Color.White
        Me.ProblemLabel53.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel53.Location = New System.Drawing.Point(350, 294)
        Me.ProblemLabel53.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel53.Name = "ProblemLabel53"
        Me.ProblemLabel53.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel53.TabIndex = 968
        Me.ProblemLabel53.Text = "＝"
        Me.ProblemLabel53.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel53.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLAnswer6
        '
        Me.GcLAnswer6.BackColor = System.Drawing.Color.White
        Me.GcLAnswer6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer6.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer6.Location = New System.Drawing.Point(316, 294)
        Me.GcLAnswer6.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer6.Name = "GcLAnswer6"
        Me.GcLAnswer6.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer6.TabIndex = 967
        Me.GcLAnswer6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLAnswer6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel51
        '
        Me.ProblemLabel51.BackColor = System.Drawing.Color.White
        Me.ProblemLabel51.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel51.Location = New System.Drawing.Point(282, 294)
        Me.ProblemLabel51.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel51.Name = "ProblemLabel51"
        Me.ProblemLabel51.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel51.TabIndex = 966
        Me.ProblemLabel51.Text = "＋"
        Me.ProblemLabel51.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel51.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'CoinLabel6
        '
        Me.CoinLabel6.BackColor = System.Drawing.Color.White
        Me.CoinLabel6.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CoinLabel6.Location = New System.Drawing.Point(248, 294)
        Me.CoinLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.CoinLabel6.Name = "CoinLabel6"
        Me.CoinLabel6.Size = New System.Drawing.Size(30, 30)
        Me.CoinLabel6.TabIndex = 965
        Me.CoinLabel6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.CoinLabel6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel5
        '
        Me.ProblemLabel5.BackColor = System.Drawing.Color.White
        Me.ProblemLabel5.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel5.Location = New System.Drawing.Point(384, 260)
        Me.ProblemLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel5.Name = "ProblemLabel5"
        Me.ProblemLabel5.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel5.TabIndex = 964
        Me.ProblemLabel5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel43
        '
        Me.ProblemLabel43.BackColor = System.Drawing.Color.White
        Me.ProblemLabel43.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel43.Location = New System.Drawing.Point(350, 260)
        Me.ProblemLabel43.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel43.Name = "ProblemLabel43"
        Me.ProblemLabel43.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel43.TabIndex = 963
        Me.ProblemLabel43.Text = "＝"
        Me.ProblemLabel43.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel43.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLAnswer5
        '
        Me.GcLAnswer5.BackColor = System.Drawing.Color.White
        Me.GcLAnswer5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer5.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer5.Location = New System.Drawing.Point(316, 260)
        Me.GcLAnswer5.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer5.Name = "GcLAnswer5"
        Me.GcLAnswer5.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer5.TabIndex = 962
        Me.GcLAnswer5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLAnswer5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel41
        '
        Me.ProblemLabel41.BackColor = System.Drawing.Color.White
        Me.ProblemLabel41.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel41.Location = New System.Drawing.Point(282, 260)
        Me.ProblemLabel41.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel41.Name = "ProblemLabel41"
        Me.ProblemLabel41.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel41.TabIndex = 961
        Me.ProblemLabel41.Text = "＋"
        Me.ProblemLabel41.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel41.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'CoinLabel5
        '
        Me.CoinLabel5.BackColor = System.Drawing.Color.White
        Me.CoinLabel5.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CoinLabel5.Location = New System.Drawing.Point(248, 260)
        Me.CoinLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.CoinLabel5.Name = "CoinLabel5"
        Me.CoinLabel5.Size = New System.Drawing.Size(30, 30)
        Me.CoinLabel5.TabIndex = 960
        Me.CoinLabel5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.CoinLabel5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel4
        '
        Me.ProblemLabel4.BackColor = System.Drawing.Color.White
        Me.ProblemLabel4.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel4.Location = New System.Drawing.Point(384, 226)
        Me.ProblemLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel4.Name = "ProblemLabel4"
        Me.ProblemLabel4.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel4.TabIndex = 959
        Me.ProblemLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel33
        '
        Me.ProblemLabel33.BackColor = System.Drawing.Color.White
        Me.ProblemLabel33.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel33.Location = New System.Drawing.Point(350, 226)
        Me.ProblemLabel33.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel33.Name = "ProblemLabel33"
        Me.ProblemLabel33.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel33.TabIndex = 958
        Me.ProblemLabel33.Text = "＝"
        Me.ProblemLabel33.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel33.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLAnswer4
        '
        Me.GcLAnswer4.BackColor = System.Drawing.Color.White
        Me.GcLAnswer4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer4.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer4.Location = New System.Drawing.Point(316, 226)
        Me.GcLAnswer4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer4.Name = "GcLAnswer4"
        Me.GcLAnswer4.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer4.TabIndex = 957
        Me.GcLAnswer4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLAnswer4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel31
        '
        Me.ProblemLabel31.BackColor = System.Drawing.Color.White
        Me.ProblemLabel31.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel31.Location = New System.Drawing.Point(282, 226)
        Me.ProblemLabel31.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel31.Name = "ProblemLabel31"
        Me.ProblemLabel31.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel31.TabIndex = 956
        Me.ProblemLabel31.Text = "＋"
        Me.ProblemLabel31.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel31.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'CoinLabel4
        '
        Me.CoinLabel4.BackColor = System.Drawing.Color.White
        Me.CoinLabel4.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CoinLabel4.Location = New System.Drawing.Point(248, 226)
        Me.CoinLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.CoinLabel4.Name = "CoinLabel4"
        Me.CoinLabel4.Size = New System.Drawing.Size(30, 30)
        Me.CoinLabel4.TabIndex = 955
        Me.CoinLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.CoinLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel3
        '
        Me.ProblemLabel3.BackColor = System.Drawing.Color.White
        Me.ProblemLabel3.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel3.Location = New System.Drawing.Point(384, 193)
        Me.ProblemLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel3.Name = "ProblemLabel3"
        Me.ProblemLabel3.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel3.TabIndex = 954
        Me.ProblemLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel23
        '
        Me.ProblemLabel23.BackColor = System.Drawing.Color.White
        Me.ProblemLabel23.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel23.Location = New System.Drawing.Point(350, 193)
        Me.ProblemLabel23.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel23.Name = "ProblemLabel23"
        Me.ProblemLabel23.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel23.TabIndex = 953
        Me.ProblemLabel23.Text = "＝"
        Me.ProblemLabel23.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel23.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLAnswer3
        '
        Me.GcLAnswer3.BackColor = System.Drawing.Color.White
        Me.GcLAnswer3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer3.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer3.Location = New System.Drawing.Point(316, 193)
        Me.GcLAnswer3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer3.Name = "GcLAnswer3"
        Me.GcLAnswer3.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer3.TabIndex = 952
        Me.GcLAnswer3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLAnswer3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel21
        '
        Me.ProblemLabel21.BackColor = System.Drawing.Color.White
        Me.ProblemLabel21.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel21.Location = New System.Drawing.Point(282, 193)
        Me.ProblemLabel21.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel21.Name = "ProblemLabel21"
        Me.ProblemLabel21.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel21.TabIndex = 951
        Me.ProblemLabel21.Text = "＋"
        Me.ProblemLabel21.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel21.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'CoinLabel3
        '
        Me.CoinLabel3.BackColor = System.Drawing.Color.White
        Me.CoinLabel3.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CoinLabel3.Location = New System.Drawing.Point(248, 193)
        Me.CoinLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.CoinLabel3.Name = "CoinLabel3"
        Me.CoinLabel3.Size = New System.Drawing.Size(30, 30)
        Me.CoinLabel3.TabIndex = 950
        Me.CoinLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.CoinLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcButtonAgainB
        '
        Me.GcButtonAgainB.ActiveImage = CType(resources.GetObject("GcButtonAgainB.ActiveImage"), System.Drawing.Image)
        Me.GcButtonAgainB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonAgainB.DisableImage = CType(resources.GetObject("GcButtonAgainB.DisableImage"), System.Drawing.Image)
        Me.GcButtonAgainB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonAgainB.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonAgainB.ForeColor = System.Drawing.Color.White
        Me.GcButtonAgainB.HoverImage = CType(resources.GetObject("GcButtonAgainB.HoverImage"), System.Drawing.Image)
        Me.GcButtonAgainB.Location = New System.Drawing.Point(670, 383)
        Me.GcButtonAgainB.Name = "GcButtonAgainB"
        Me.GcButtonAgainB.NormalImage = CType(resources.GetObject("GcButtonAgainB.NormalImage"), System.Drawing.Image)
        Me.GcButtonAgainB.PressedImage = CType(resources.GetObject("GcButtonAgainB.PressedImage"), System.Drawing.Image)
        Me.GcButtonAgainB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonAgainB.TabIndex = 949
        Me.GcButtonAgainB.TabStop = False
        Me.GcButtonAgainB.Text = "もういちど"
        Me.GcButtonAgainB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainB.UseVisualStyleBackColor = True
        Me.GcButtonAgainB.Visible = False
        '
        'GcLabel
        '
        Me.GcLabel.BackColor = System.Drawing.Color.White
        Me.GcLabel.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel.Location = New System.Drawing.Point(0, 101)
        Me.GcLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel.Name = "GcLabel"
        Me.GcLabel.Size = New System.Drawing.Size(960, 20)
        Me.GcLabel.TabIndex = 948
        Me.GcLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLTime
        '
        Me.GcLTime.BackColor = System.Drawing.Color.White
        Me.GcLTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime.Location = New System.Drawing.Point(475, 484)
        Me.GcLTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime.Name = "GcLTime"
        Me.GcLTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime.TabIndex = 947
        Me.GcLTime.Text = "0.00秒"
        Me.GcLTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLabel2
        '
        Me.GcLabel2.BackColor = System.Drawing.Color.White
        Me.GcLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLabel2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(472, 478)
        Me.GcLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(174, 43)
        Me.GcLabel2.TabIndex = 946
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel2
        '
        Me.ProblemLabel2.BackColor = System.Drawing.Color.White
        Me.ProblemLabel2.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel2.Location = New System.Drawing.Point(384, 159)
        Me.ProblemLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel2.Name = "ProblemLabel2"
        Me.ProblemLabel2.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel2.TabIndex = 945
        Me.ProblemLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel13
        '
        Me.ProblemLabel13.BackColor = System.Drawing.Color.White
        Me.ProblemLabel13.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel13.Location = New System.Drawing.Point(350, 159)
        Me.ProblemLabel13.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel13.Name = "ProblemLabel13"
        Me.ProblemLabel13.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel13.TabIndex = 944
        Me.ProblemLabel13.Text = "＝"
        Me.ProblemLabel13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLAnswer2
        '
        Me.GcLAnswer2.BackColor = System.Drawing.Color.White
        Me.GcLAnswer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer2.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer2.Location = New System.Drawing.Point(316, 159)
        Me.GcLAnswer2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer2.Name = "GcLAnswer2"
        Me.GcLAnswer2.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer2.TabIndex = 943
        Me.GcLAnswer2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLAnswer2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel11
        '
        Me.ProblemLabel11.BackColor = System.Drawing.Color.White
        Me.ProblemLabel11.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel11.Location = New System.Drawing.Point(282, 159)
        Me.ProblemLabel11.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel11.Name = "ProblemLabel11"
        Me.ProblemLabel11.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel11.TabIndex = 942
        Me.ProblemLabel11.Text = "＋"
        Me.ProblemLabel11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'CoinLabel2
        '
        Me.CoinLabel2.BackColor = System.Drawing.Color.White
        Me.CoinLabel2.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CoinLabel2.Location = New System.Drawing.Point(248, 159)
        Me.CoinLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.CoinLabel2.Name = "CoinLabel2"
        Me.CoinLabel2.Size = New System.Drawing.Size(30, 30)
        Me.CoinLabel2.TabIndex = 941
        Me.CoinLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.CoinLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ProblemLabel1
        '
        Me.ProblemLabel1.BackColor = System.Drawing.Color.White
        Me.ProblemLabel1.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProblemLabel1.Location = New System.Drawing.Point(384, 125)
        Me.ProblemLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel1.Name = "ProblemLabel1"
        Me.ProblemLabel1.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel1.TabIndex = 940
        Me.ProblemLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.ProblemLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLAnswer1
        '
        Me.GcLAnswer1.BackColor = System.Drawing.Color.White
        Me.GcLAnswer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer1.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer1.Location = New System.Drawing.Point(316, 125)
        Me.GcLAnswer1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer1.Name = "GcLAnswer1"
        Me.GcLAnswer1.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer1.TabIndex = 938
        Me.GcLAnswer1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLAnswer1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TimeLabel1
        '
        Me.TimeLabel1.BackColor = System.Drawing.Color.White
        Me.TimeLabel1.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TimeLabel1.Location = New System.Drawing.Point(282, 125)
        Me.TimeLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeLabel1.Name = "TimeLabel1"
        Me.TimeLabel1.Size = New System.Drawing.Size(30, 30)
        Me.TimeLabel1.TabIndex = 937
        Me.TimeLabel1.Text = "＋"
        Me.TimeLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.TimeLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'CoinLabel1
        '
        Me.CoinLabel1.BackColor = System.Drawing.Color.White
        Me.CoinLabel1.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CoinLabel1.Location = New System.Drawing.Point(248, 125)
        Me.CoinLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.CoinLabel1.Name = "CoinLabel1"
        Me.CoinLabel1.Size = New System.Drawing.Size(30, 30)
        Me.CoinLabel1.TabIndex = 936
        Me.CoinLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.CoinLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcButtonStartB
        '
        Me.GcButtonStartB.ActiveImage = CType(resources.GetObject("GcButtonStartB.ActiveImage"), System.Drawing.Image)
        Me.GcButtonStartB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonStartB.DisableImage = CType(resources.GetObject("GcButtonStartB.DisableImage"), System.Drawing.Image)
        Me.GcButtonStartB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonStartB.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonStartB.ForeColor = System.Drawing.Color.White
        Me.GcButtonStartB.HoverImage = CType(resources.GetObject("GcButtonStartB.HoverImage"), System.Drawing.Image)
        Me.GcButtonStartB.Location = New System.Drawing.Point(670, 383)
        Me.GcButtonStartB.Name = "GcButtonStartB"
        Me.GcButtonStartB.NormalImage = CType(resources.GetObject("GcButtonStartB.NormalImage"), System.Drawing.Image)
        Me.GcButtonStartB.PressedImage = CType(resources.GetObject("GcButtonStartB.PressedImage"), System.Drawing.Image)
        Me.GcButtonStartB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonStartB.TabIndex = 935
        Me.GcButtonStartB.TabStop = False
        Me.GcButtonStartB.Text = "はじめる"
        Me.GcButtonStartB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonStartB.UseVisualStyleBackColor = True
        '
        'GcButtonEnd
        '
        Me.GcButtonEnd.ActiveImage = CType(resources.GetObject("GcButtonEnd.ActiveImage"), System.Drawing.Image)
        Me.GcButtonEnd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonEnd.DisableImage = CType(resources.GetObject("GcButtonEnd.DisableImage"), System.Drawing.Image)
        Me.GcButtonEnd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonEnd.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonEnd.ForeColor = System.Drawing.Color.White
        Me.GcButtonEnd.HoverImage = CType(resources.GetObject("GcButtonEnd.HoverImage"), System.Drawing.Image)
        Me.GcButtonEnd.Location = New System.Drawing.Point(720, 448)
        Me.GcButtonEnd.Name = "GcButtonEnd"
        Me.GcButtonEnd.NormalImage = CType(resources.GetObject("GcButtonEnd.NormalImage"), System.Drawing.Image)
        Me.GcButtonEnd.PressedImage = CType(resources.GetObject("GcButtonEnd.PressedImage"), System.Drawing.Image)
        Me.GcButtonEnd.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonEnd.TabIndex = 934
        Me.GcButtonEnd.TabStop = False
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = True
        '
        'TimeLabel3
        '
        Me.TimeLabel3.BackColor = System.Drawing.Color.White
        Me.TimeLabel3.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TimeLabel3.Location = New System.Drawing.Point(350, 125)
        Me.TimeLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeLabel3.Name = "TimeLabel3"
        Me.TimeLabel3.Size = New System.Drawing.Size(30, 30)
        Me.TimeLabel3.TabIndex = 939
        Me.TimeLabel3.Text = "＝"
        Me.TimeLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.TimeLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 53)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 933
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'f演習すうトレともだち
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcLM4)
        Me.Controls.Add(Me.GcShapeHome)
        Me.Controls.Add(Me.GcLG10)
        Me.Controls.Add(Me.GcLG9)
        Me.Controls.Add(Me.GcLG8)
        Me.Controls.Add(Me.GcLG7)
        Me.Controls.Add(Me.GcLG6)
        Me.Controls.Add(Me.GcLG5)
        Me.Controls.Add(Me.GcLG4)
        Me.Controls.Add(Me.GcLG3)
        Me.Controls.Add(Me.GcLG2)
        Me.Controls.Add(Me.GcLG1)
        Me.Controls.Add(Me.BL)
        Me.Controls.Add(Me.BR)
        Me.Controls.Add(Me.GcButtonCalculatorDel)
        Me.Controls.Add(Me.GcButtonDecide)
        Me.Controls.Add(Me.GcButtonCalculator)
        Me.Controls.Add(Me.GcButtonCalculator9)
        Me.Controls.Add(Me.GcButtonCalculator8)
        Me.Controls.Add(Me.GcButtonCalculator7)
        Me.Controls.Add(Me.GcButtonCalculator6)
        Me.Controls.Add(Me.GcButtonCalculator5)
        Me.Controls.Add(Me.GcButtonCalculator4)
        Me.Controls.Add(Me.GcButtonCalculator3)
        Me.Controls.Add(Me.GcButtonCalculator2)
        Me.Controls.Add(Me.GcButtonCalculator1)
        Me.Controls.Add(Me.GcButtonCalculatorPoint)
        Me.Controls.Add(Me.GcButtonCalculator0)
        Me.Controls.Add(Me.GcButtonCalculatorMminus)
        Me.Controls.Add(Me.GcLC3)
        Me.Controls.Add(Me.GcLC2)
        Me.Controls.Add(Me.GcLC1)
        Me.Controls.Add(Me.GcLM3)
        Me.Controls.Add(Me.GcLline4)
        Me.Controls.Add(Me.GcLline3)
        Me.Controls.Add(Me.GcLline2)
        Me.Controls.Add(Me.GcLline1)
        Me.Controls.Add(Me.PicOu3)
        Me.Controls.Add(Me.PicOu2)
        Me.Controls.Add(Me.PicOu1)
        Me.Controls.Add(Me.GcLBTime)
        Me.Controls.Add(Me.GcLTime3)
        Me.Controls.Add(Me.GcLTime2)
        Me.Controls.Add(Me.GcLTime1)
        Me.Controls.Add(Me.GcLM2)
        Me.Controls.Add(Me.GcLM1)
        Me.Controls.Add(Me.GcLW)
        Me.Controls.Add(Me.GcL10)
        Me.Controls.Add(Me.GcL93)
        Me.Controls.Add(Me.GcLAnswer10)
        Me.Controls.Add(Me.GcL91)
        Me.Controls.Add(Me.GcLMon10)
        Me.Controls.Add(Me.GcL9)
        Me.Controls.Add(Me.GcL83)
        Me.Controls.Add(Me.GcLAnswer9)
        Me.Controls.Add(Me.ProblemLabel81)
        Me.Controls.Add(Me.CoinLabel9)
        Me.Controls.Add(Me.ProblemLabel8)
        Me.Controls.Add(Me.ProblemLabel73)
        Me.Controls.Add(Me.GcLAnswer8)
        Me.Controls.Add(Me.ProblemLabel71)
        Me.Controls.Add(Me.CoinLabel8)
        Me.Controls.Add(Me.ProblemLabel7)
        Me.Controls.Add(Me.ProblemLabel63)
        Me.Controls.Add(Me.GcLAnswer7)
        Me.Controls.Add(Me.ProblemLabel61)
        Me.Controls.Add(Me.CoinLabel7)
        Me.Controls.Add(Me.ProblemLabel6)
        Me.Controls.Add(Me.ProblemLabel53)
        Me.Controls.Add(Me.GcLAnswer6)
        Me.Controls.Add(Me.ProblemLabel51)
        Me.Controls.Add(Me.CoinLabel6)
        Me.Controls.Add(Me.ProblemLabel5)
        Me.Controls.Add(Me.ProblemLabel43)
        Me.Controls.Add(Me.GcLAnswer5)
        Me.Controls.Add(Me.ProblemLabel41)
        Me.Controls.Add(Me.CoinLabel5)
        Me.Controls.Add(Me.ProblemLabel4)
        Me.Controls.Add(Me.ProblemLabel33)
        Me.Controls.Add(Me.GcLAnswer4)
        Me.Controls.Add(Me.ProblemLabel31)
        Me.Controls.Add(Me.CoinLabel4)
        Me.Controls.Add(Me.ProblemLabel3)
        Me.Controls.Add(Me.ProblemLabel23)
        Me.Controls.Add(Me.GcLAnswer3)
        Me.Controls.Add(Me.ProblemLabel21)
        Me.Controls.Add(Me.CoinLabel3)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcLabel)
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.ProblemLabel2)
        Me.Controls.Add(Me.ProblemLabel13)
        Me.Controls.Add(Me.GcLAnswer2)
        Me.Controls.Add(Me.ProblemLabel11)
        Me.Controls.Add(Me.CoinLabel2)
        Me.Controls.Add(Me.ProblemLabel1)
        Me.Controls.Add(Me.GcLAnswer1)
        Me.Controls.Add(Me.TimeLabel1)
        Me.Controls.Add(Me.CoinLabel1)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.TimeLabel3)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.NumberDisplay)
        Me.Controls.Add(Me.GcLabelLv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f演習すうトレともだち"
        Me.Text = "f演習すうトレともだち"
        CType(Me.NumberDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
