Partial Class f演習すうトレ百ます
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f演習すうトレ百ます))
        Me.GcLabelLv = New GrapeCity.Win.Buttons.GcLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.AnswerInput = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.ResultLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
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
        Me.CorrectLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CorrectLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CorrectLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ResultLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ResultPicture3 = New System.Windows.Forms.PictureBox()
        Me.ResultPicture2 = New System.Windows.Forms.PictureBox()
        Me.ResultPicture1 = New System.Windows.Forms.PictureBox()
        Me.GcLBTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ResultLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ResultLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.WinLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL110 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL109 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL108 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL107 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL106 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL105 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL104 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL103 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL102 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL101 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLL10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL100 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL90 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL80 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL70 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL60 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL50 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL40 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL30 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL20 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TitleLabel10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel99 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel98 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel97 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel96 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel95 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel94 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel93 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel92 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel91 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LargeGridLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel89 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel88 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel87 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel86 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel85 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel84 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel83 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel82 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel81 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LargeGridLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel79 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel78 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel77 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel76 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel75 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel74 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel73 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel72 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel71 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LargeGridLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel69 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel68 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel67 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel66 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel65 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel64 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel63 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel62 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel61 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LargeGridLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel59 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel58 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel57 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel56 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel55 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel54 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel53 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel52 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel51 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LargeGridLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel49 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel48 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel47 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel46 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel45 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel44 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel43 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel42 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel41 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LargeGridLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel39 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel38 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel37 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel36 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel35 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel34 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel33 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel32 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel31 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LargeGridLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel29 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel28 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel27 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel26 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel25 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel24 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel23 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel22 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GridLabel21 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LeftLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel19 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel18 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel17 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel16 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel14 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel12 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LeftLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonRecord = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonPlayback = New GrapeCity.Win.Buttons.GcShapeButton()
        CType(Me.AnswerInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultPicture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultPicture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultPicture1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GcLabelLv.TextHAlign = GrapeCity.Win.Common.TextHAlign.Near
        Me.GcLabelLv.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'AnswerInput
        '
        Me.AnswerInput.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.AnswerInput.Fields.IntegerPart.MinDigits = 1
        Me.AnswerInput.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.AnswerInput.HideSelection = False
        Me.AnswerInput.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.AnswerInput.Location = New System.Drawing.Point(328, 393)
        Me.AnswerInput.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.AnswerInput.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.AnswerInput.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.AnswerInput.Name = "GcNum"
        Me.GcShortcut1.SetShortcuts(Me.AnswerInput, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.Subtract, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.AnswerInput, Me.AnswerInput, Me.AnswerInput, Me.AnswerInput}, New String() {"ShortcutClear", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.AnswerInput.ShowRecommendedValue = True
        Me.AnswerInput.Size = New System.Drawing.Size(200, 40)
        Me.AnswerInput.TabIndex = 1081
        Me.AnswerInput.Visible = False
        '
        'ResultLabel4
        '
        Me.ResultLabel4.BackColor = System.Drawing.Color.White
        Me.ResultLabel4.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResultLabel4.Location = New System.Drawing.Point(779, 311)
        Me.ResultLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.ResultLabel4.Name = "GcLM4"
        Me.ResultLabel4.Size = New System.Drawing.Size(84, 15)
        Me.ResultLabel4.TabIndex = 1098
        Me.ResultLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.ResultLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcShapeHome.TabIndex = 1097
        Me.GcShapeHome.TabStop = False
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = True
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
        Me.GcButtonCalculatorDel.TabIndex = 1096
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
        Me.GcButtonDecide.TabIndex = 1095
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
        Me.GcButtonCalculator.TabIndex = 1094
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
        Me.GcButtonCalculator9.TabIndex = 1093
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
        Me.GcButtonCalculator8.TabIndex = 1092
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
        Me.GcButtonCalculator7.TabIndex = 1091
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
        Me.GcButtonCalculator6.TabIndex = 1090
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
        Me.GcButtonCalculator5.TabIndex = 1089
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
        Me.GcButtonCalculator4.TabIndex = 1088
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
        Me.GcButtonCalculator3.TabIndex = 1087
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
        Me.GcButtonCalculator2.TabIndex = 1086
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
        Me.GcButtonCalculator1.TabIndex = 1085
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
        Me.GcButtonCalculatorPoint.TabIndex = 1084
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
        Me.GcButtonCalculator0.TabIndex = 1083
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
        Me.GcButtonCalculatorMminus.TabIndex = 1082
        Me.GcButtonCalculatorMminus.TabStop = False
        Me.GcButtonCalculatorMminus.Text = "-"
        Me.GcButtonCalculatorMminus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorMminus.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorMminus.Visible = False
        '
        'CorrectLabel3
        '
        Me.CorrectLabel3.BackColor = System.Drawing.Color.Red
        Me.CorrectLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CorrectLabel3.ForeColor = System.Drawing.Color.White
        Me.CorrectLabel3.Location = New System.Drawing.Point(712, 275)
        Me.CorrectLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.CorrectLabel3.Name = "GcLC3"
        Me.CorrectLabel3.Size = New System.Drawing.Size(45, 18)
        Me.CorrectLabel3.TabIndex = 1080
        Me.CorrectLabel3.Text = "クリア"
        Me.CorrectLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.CorrectLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        Me.CorrectLabel3.Visible = False
        '
        'CorrectLabel2
        '
        Me.CorrectLabel2.BackColor = System.Drawing.Color.Red
        Me.CorrectLabel2.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CorrectLabel2.ForeColor = System.Drawing.Color.White
        Me.CorrectLabel2.Location = New System.Drawing.Point(712, 230)
        Me.CorrectLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.CorrectLabel2.Name = "GcLC2"
        Me.CorrectLabel2.Size = New System.Drawing.Size(45, 18)
        Me.CorrectLabel2.TabIndex = 1079
        Me.CorrectLabel2.Text = "クリア"
        Me.CorrectLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.CorrectLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        Me.CorrectLabel2.Visible = False
        '
        'CorrectLabel1
        '
        Me.CorrectLabel1.BackColor = System.Drawing.Color.Red
        Me.CorrectLabel1.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CorrectLabel1.ForeColor = System.Drawing.Color.White
        Me.CorrectLabel1.Location = New System.Drawing.Point(712, 185)
        Me.CorrectLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.CorrectLabel1.Name = "GcLC1"
        Me.CorrectLabel1.Size = New System.Drawing.Size(45, 18)
        Me.CorrectLabel1.TabIndex = 1078
        Me.CorrectLabel1.Text = "クリア"
        Me.CorrectLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.CorrectLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        Me.CorrectLabel1.Visible = False
        '
        'ResultLabel3
        '
        Me.ResultLabel3.BackColor = System.Drawing.Color.White
        Me.ResultLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResultLabel3.Location = New System.Drawing.Point(688, 311)
        Me.ResultLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.ResultLabel3.Name = "GcLM3"
        Me.ResultLabel3.Size = New System.Drawing.Size(84, 15)
        Me.ResultLabel3.TabIndex = 1077
        Me.ResultLabel3.Text = "さいこうタイム"
        Me.ResultLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.ResultLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcLline4.TabIndex = 1076
        Me.GcLline4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLline3.TabIndex = 1075
        Me.GcLline3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLline2.TabIndex = 1074
        Me.GcLline2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLline1.TabIndex = 1073
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ResultPicture3
        '
        Me.ResultPicture3.Image = My.Resources.Resources.王冠小_銅
        Me.ResultPicture3.Location = New System.Drawing.Point(680, 268)
        Me.ResultPicture3.Name = "PicOu3"
        Me.ResultPicture3.Size = New System.Drawing.Size(30, 30)
        Me.ResultPicture3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResultPicture3.TabIndex = 1072
        Me.ResultPicture3.TabStop = False
        '
        'ResultPicture2
        '
        Me.ResultPicture2.Image = My.Resources.Resources.王冠小_銀
        Me.ResultPicture2.Location = New System.Drawing.Point(680, 223)
        Me.ResultPicture2.Name = "PicOu2"
        Me.ResultPicture2.Size = New System.Drawing.Size(30, 30)
        Me.ResultPicture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResultPicture2.TabIndex = 1071
        Me.ResultPicture2.TabStop = False
        '
        'ResultPicture1
        '
        Me.ResultPicture1.Image = My.Resources.Resources.王冠小_金
        Me.ResultPicture1.Location = New System.Drawing.Point(680, 178)
        Me.ResultPicture1.Name = "PicOu1"
        Me.ResultPicture1.Size = New System.Drawing.Size(30, 30)
        Me.ResultPicture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResultPicture1.TabIndex = 1070
        Me.ResultPicture1.TabStop = False
        '
        'GcLBTime
        '
        Me.GcLBTime.BackColor = System.Drawing.Color.White
        Me.GcLBTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLBTime.Location = New System.Drawing.Point(695, 323)
        Me.GcLBTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLBTime.Name = "GcLBTime"
        Me.GcLBTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLBTime.TabIndex = 1069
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
        Me.GcLTime3.TabIndex = 1068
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
        Me.GcLTime2.TabIndex = 1067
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
        Me.GcLTime1.TabIndex = 1066
        Me.GcLTime1.Text = "0.00秒"
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ResultLabel2
        '
        Me.ResultLabel2.BackColor = System.Drawing.Color.White
        Me.ResultLabel2.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResultLabel2.Location = New System.Drawing.Point(674, 151)
        Me.ResultLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.ResultLabel2.Name = "GcLM2"
        Me.ResultLabel2.Size = New System.Drawing.Size(189, 20)
        Me.ResultLabel2.TabIndex = 1065
        Me.ResultLabel2.Text = "かくとくをめざそう"
        Me.ResultLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.ResultLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ResultLabel1
        '
        Me.ResultLabel1.BackColor = System.Drawing.Color.White
        Me.ResultLabel1.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResultLabel1.Location = New System.Drawing.Point(674, 132)
        Me.ResultLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ResultLabel1.Name = "GcLM1"
        Me.ResultLabel1.Size = New System.Drawing.Size(189, 20)
        Me.ResultLabel1.TabIndex = 1064
        Me.ResultLabel1.Text = "きんのおうかん"
        Me.ResultLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.ResultLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'WinLabel
        '
        Me.WinLabel.BackColor = System.Drawing.Color.White
        Me.WinLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinLabel.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WinLabel.Location = New System.Drawing.Point(670, 125)
        Me.WinLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.WinLabel.Name = "GcLW"
        Me.WinLabel.Size = New System.Drawing.Size(200, 240)
        Me.WinLabel.TabIndex = 1063
        Me.WinLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.WinLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL110
        '
        Me.GcL110.BackColor = System.Drawing.Color.White
        Me.GcL110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL110.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL110.Location = New System.Drawing.Point(614, 415)
        Me.GcL110.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL110.Name = "GcL110"
        Me.GcL110.Size = New System.Drawing.Size(30, 30)
        Me.GcL110.TabIndex = 1062
        Me.GcL110.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL110.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL109
        '
        Me.GcL109.BackColor = System.Drawing.Color.White
        Me.GcL109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL109.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL109.Location = New System.Drawing.Point(585, 415)
        Me.GcL109.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL109.Name = "GcL109"
        Me.GcL109.Size = New System.Drawing.Size(30, 30)
        Me.GcL109.TabIndex = 1061
        Me.GcL109.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL109.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL108
        '
        Me.GcL108.BackColor = System.Drawing.Color.White
        Me.GcL108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL108.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL108.Location = New System.Drawing.Point(556, 415)
        Me.GcL108.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL108.Name = "GcL108"
        Me.GcL108.Size = New System.Drawing.Size(30, 30)
        Me.GcL108.TabIndex = 1060
        Me.GcL108.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL108.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL107
        '
        Me.GcL107.BackColor = System.Drawing.Color.White
        Me.GcL107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL107.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL107.Location = New System.Drawing.Point(527, 415)
        Me.GcL107.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL107.Name = "GcL107"
        Me.GcL107.Size = New System.Drawing.Size(30, 30)
        Me.GcL107.TabIndex = 1059
        Me.GcL107.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL107.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL106
        '
        Me.GcL106.BackColor = System.Drawing.Color.White
        Me.GcL106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL106.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL106.Location = New System.Drawing.Point(498, 415)
        Me.GcL106.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL106.Name = "GcL106"
        Me.GcL106.Size = New System.Drawing.Size(30, 30)
        Me.GcL106.TabIndex = 1058
        Me.GcL106.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL106.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL105
        '
        Me.GcL105.BackColor = System.Drawing.Color.White
        Me.GcL105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL105.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL105.Location = New System.Drawing.Point(469, 415)
        Me.GcL105.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL105.Name = "GcL105"
        Me.GcL105.Size = New System.Drawing.Size(30, 30)
        Me.GcL105.TabIndex = 1057
        Me.GcL105.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL105.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL104
        '
        Me.GcL104.BackColor = System.Drawing.Color.White
        Me.GcL104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL104.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL104.Location = New System.Drawing.Point(440, 415)
        Me.GcL104.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL104.Name = "GcL104"
        Me.GcL104.Size = New System.Drawing.Size(30, 30)
        Me.GcL104.TabIndex = 1056
        Me.GcL104.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL104.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL103
        '
        Me.GcL103.BackColor = System.Drawing.Color.White
        Me.GcL103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL103.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL103.Location = New System.Drawing.Point(411, 415)
        Me.GcL103.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL103.Name = "GcL103"
        Me.GcL103.Size = New System.Drawing.Size(30, 30)
        Me.GcL103.TabIndex = 1055
        Me.GcL103.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL103.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL102
        '
        Me.GcL102.BackColor = System.Drawing.Color.White
        Me.GcL102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL102.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL102.Location = New System.Drawing.Point(382, 415)
        Me.GcL102.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL102.Name = "GcL102"
        Me.GcL102.Size = New System.Drawing.Size(30, 30)
        Me.GcL102.TabIndex = 1054
        Me.GcL102.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL102.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL101
        '
        Me.GcL101.BackColor = System.Drawing.Color.White
        Me.GcL101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL101.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL101.Location = New System.Drawing.Point(353, 415)
        Me.GcL101.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL101.Name = "GcL101"
        Me.GcL101.Size = New System.Drawing.Size(30, 30)
        Me.GcL101.TabIndex = 1053
        Me.GcL101.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL101.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLL10
        '
        Me.GcLL10.BackColor = System.Drawing.Color.White
        Me.GcLL10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLL10.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLL10.Location = New System.Drawing.Point(324, 415)
        Me.GcLL10.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLL10.Name = "GcLL10"
        Me.GcLL10.Size = New System.Drawing.Size(30, 30)
        Me.GcLL10.TabIndex = 1052
        Me.GcLL10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLL10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL100
        '
        Me.GcL100.BackColor = System.Drawing.Color.White
        Me.GcL100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL100.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL100.Location = New System.Drawing.Point(614, 386)
        Me.GcL100.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL100.Name = "GcL100"
        Me.GcL100.Size = New System.Drawing.Size(30, 30)
        Me.GcL100.TabIndex = 1051
        Me.GcL100.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL100.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL90
        '
        Me.GcL90.BackColor = System.Drawing.Color.White
        Me.GcL90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL90.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL90.Location = New System.Drawing.Point(614, 357)
        Me.GcL90.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL90.Name = "GcL90"
        Me.GcL90.Size = New System.Drawing.Size(30, 30)
        Me.GcL90.TabIndex = 1050
        Me.GcL90.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL90.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL80
        '
        Me.GcL80.BackColor = System.Drawing.Color.White
        Me.GcL80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL80.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL80.Location = New System.Drawing.Point(614, 328)
        Me.GcL80.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL80.Name = "GcL80"
        Me.GcL80.Size = New System.Drawing.Size(30, 30)
        Me.GcL80.TabIndex = 1049
        Me.GcL80.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL80.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL70
        '
        Me.GcL70.BackColor = System.Drawing.Color.White
        Me.GcL70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL70.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL70.Location = New System.Drawing.Point(614, 299)
        Me.GcL70.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL70.Name = "GcL70"
        Me.GcL70.Size = New System.Drawing.Size(30, 30)
        Me.GcL70.TabIndex = 1048
        Me.GcL70.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL70.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL60
        '
        Me.GcL60.BackColor = System.Drawing.Color.White
        Me.GcL60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL60.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL60.Location = New System.Drawing.Point(614, 270)
        Me.GcL60.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL60.Name = "GcL60"
        Me.GcL60.Size = New System.Drawing.Size(30, 30)
        Me.GcL60.TabIndex = 1047
        Me.GcL60.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL60.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL50
        '
        Me.GcL50.BackColor = System.Drawing.Color.White
        Me.GcL50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL50.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL50.Location = New System.Drawing.Point(614, 241)
        Me.GcL50.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL50.Name = "GcL50"
        Me.GcL50.Size = New System.Drawing.Size(30, 30)
        Me.GcL50.TabIndex = 1046
        Me.GcL50.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL50.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL40
        '
        Me.GcL40.BackColor = System.Drawing.Color.White
        Me.GcL40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL40.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL40.Location = New System.Drawing.Point(614, 212)
        Me.GcL40.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL40.Name = "GcL40"
        Me.GcL40.Size = New System.Drawing.Size(30, 30)
        Me.GcL40.TabIndex = 1045
        Me.GcL40.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL40.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL30
        '
        Me.GcL30.BackColor = System.Drawing.Color.White
        Me.GcL30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL30.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL30.Location = New System.Drawing.Point(614, 183)
        Me.GcL30.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL30.Name = "GcL30"
        Me.GcL30.Size = New System.Drawing.Size(30, 30)
        Me.GcL30.TabIndex = 1044
        Me.GcL30.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL30.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL20
        '
        Me.GcL20.BackColor = System.Drawing.Color.White
        Me.GcL20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL20.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL20.Location = New System.Drawing.Point(614, 154)
        Me.GcL20.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL20.Name = "GcL20"
        Me.GcL20.Size = New System.Drawing.Size(30, 30)
        Me.GcL20.TabIndex = 1043
        Me.GcL20.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL20.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TitleLabel10
        '
        Me.TitleLabel10.BackColor = System.Drawing.Color.White
        Me.TitleLabel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel10.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TitleLabel10.Location = New System.Drawing.Point(614, 125)
        Me.TitleLabel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TitleLabel10.Name = "GcLT10"
        Me.TitleLabel10.Size = New System.Drawing.Size(30, 30)
        Me.TitleLabel10.TabIndex = 1042
        Me.TitleLabel10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.TitleLabel10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel99
        '
        Me.GridLabel99.BackColor = System.Drawing.Color.White
        Me.GridLabel99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel99.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel99.Location = New System.Drawing.Point(585, 386)
        Me.GridLabel99.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel99.Name = "GcL99"
        Me.GridLabel99.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel99.TabIndex = 1041
        Me.GridLabel99.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel99.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel98
        '
        Me.GridLabel98.BackColor = System.Drawing.Color.White
        Me.GridLabel98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel98.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel98.Location = New System.Drawing.Point(556, 386)
        Me.GridLabel98.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel98.Name = "GcL98"
        Me.GridLabel98.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel98.TabIndex = 1040
        Me.GridLabel98.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel98.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel97
        '
        Me.GridLabel97.BackColor = System.Drawing.Color.White
        Me.GridLabel97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel97.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel97.Location = New System.Drawing.Point(527, 386)
        Me.GridLabel97.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel97.Name = "GcL97"
        Me.GridLabel97.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel97.TabIndex = 1039
        Me.GridLabel97.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel97.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel96
        '
        Me.GridLabel96.BackColor = System.Drawing.Color.White
        Me.GridLabel96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel96.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel96.Location = New System.Drawing.Point(498, 386)
        Me.GridLabel96.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel96.Name = "GcL96"
        Me.GridLabel96.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel96.TabIndex = 1038
        Me.GridLabel96.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel96.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel95
        '
        Me.GridLabel95.BackColor = System.Drawing.Color.White
        Me.GridLabel95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel95.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel95.Location = New System.Drawing.Point(469, 386)
        Me.GridLabel95.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel95.Name = "GcL95"
        Me.GridLabel95.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel95.TabIndex = 1037
        Me.GridLabel95.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel95.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel94
        '
        Me.GridLabel94.BackColor = System.Drawing.Color.White
        Me.GridLabel94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel94.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel94.Location = New System.Drawing.Point(440, 386)
        Me.GridLabel94.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel94.Name = "GcL94"
        Me.GridLabel94.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel94.TabIndex = 1036
        Me.GridLabel94.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel94.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel93
        '
        Me.GridLabel93.BackColor = System.Drawing.Color.White
        Me.GridLabel93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel93.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel93.Location = New System.Drawing.Point(411, 386)
        Me.GridLabel93.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel93.Name = "GcL93"
        Me.GridLabel93.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel93.TabIndex = 1035
        Me.GridLabel93.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel93.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel92
        '
        Me.GridLabel92.BackColor = System.Drawing.Color.White
        Me.GridLabel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel92.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel92.Location = New System.Drawing.Point(382, 386)
        Me.GridLabel92.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel92.Name = "GcL92"
        Me.GridLabel92.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel92.TabIndex = 1034
        Me.GridLabel92.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel92.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel91
        '
        Me.GridLabel91.BackColor = System.Drawing.Color.White
        Me.GridLabel91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel91.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel91.Location = New System.Drawing.Point(353, 386)
        Me.GridLabel91.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel91.Name = "GcL91"
        Me.GridLabel91.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel91.TabIndex = 1033
        Me.GridLabel91.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel91.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'LargeGridLabel9
        '
        Me.LargeGridLabel9.BackColor = System.Drawing.Color.White
        Me.LargeGridLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LargeGridLabel9.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LargeGridLabel9.Location = New System.Drawing.Point(324, 386)
        Me.LargeGridLabel9.Margin = New System.Windows.Forms.Padding(0)
        Me.LargeGridLabel9.Name = "GcLL9"
        Me.LargeGridLabel9.Size = New System.Drawing.Size(30, 30)
        Me.LargeGridLabel9.TabIndex = 1032
        Me.LargeGridLabel9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.LargeGridLabel9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel89
        '
        Me.GridLabel89.BackColor = System.Drawing.Color.White
        Me.GridLabel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel89.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel89.Location = New System.Drawing.Point(585, 357)
        Me.GridLabel89.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel89.Name = "GcL89"
        Me.GridLabel89.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel89.TabIndex = 1031
        Me.GridLabel89.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel89.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel88
        '
        Me.GridLabel88.BackColor = System.Drawing.Color.White
        Me.GridLabel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel88.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel88.Location = New System.Drawing.Point(556, 357)
        Me.GridLabel88.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel88.Name = "GcL88"
        Me.GridLabel88.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel88.TabIndex = 1030
        Me.GridLabel88.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel88.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel87
        '
        Me.GridLabel87.BackColor = System.Drawing.Color.White
        Me.GridLabel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel87.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel87.Location = New System.Drawing.Point(527, 357)
        Me.GridLabel87.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel87.Name = "GcL87"
        Me.GridLabel87.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel87.TabIndex = 1029
        Me.GridLabel87.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel87.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel86
        '
        Me.GridLabel86.BackColor = System.Drawing.Color.White
        Me.GridLabel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel86.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel86.Location = New System.Drawing.Point(498, 357)
        Me.GridLabel86.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel86.Name = "GcL86"
        Me.GridLabel86.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel86.TabIndex = 1028
        Me.GridLabel86.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel86.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel85
        '
        Me.GridLabel85.BackColor = System.Drawing.Color.White
        Me.GridLabel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel85.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel85.Location = New System.Drawing.Point(469, 357)
        Me.GridLabel85.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel85.Name = "GcL85"
        Me.GridLabel85.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel85.TabIndex = 1027
        Me.GridLabel85.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel85.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel84
        '
        Me.GridLabel84.BackColor = System.Drawing.Color.White
        Me.GridLabel84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel84.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel84.Location = New System.Drawing.Point(440, 357)
        Me.GridLabel84.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel84.Name = "GcL84"
        Me.GridLabel84.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel84.TabIndex = 1026
        Me.GridLabel84.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel84.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel83
        '
        Me.GridLabel83.BackColor = System.Drawing.Color.White
        Me.GridLabel83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel83.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel83.Location = New System.Drawing.Point(411, 357)
        Me.GridLabel83.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel83.Name = "GcL83"
        Me.GridLabel83.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel83.TabIndex = 1025
        Me.GridLabel83.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel83.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel82
        '
        Me.GridLabel82.BackColor = System.Drawing.Color.White
        Me.GridLabel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel82.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel82.Location = New System.Drawing.Point(382, 357)
        Me.GridLabel82.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel82.Name = "GcL82"
        Me.GridLabel82.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel82.TabIndex = 1024
        Me.GridLabel82.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel82.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel81
        '
        Me.GridLabel81.BackColor = System.Drawing.Color.White
        Me.GridLabel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel81.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel81.Location = New System.Drawing.Point(353, 357)
        Me.GridLabel81.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel81.Name = "GcL81"
        Me.GridLabel81.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel81.TabIndex = 1023
        Me.GridLabel81.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel81.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'LargeGridLabel8
        '
        Me.LargeGridLabel8.BackColor = System.Drawing.Color.White
        Me.LargeGridLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LargeGridLabel8.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LargeGridLabel8.Location = New System.Drawing.Point(324, 357)
        Me.LargeGridLabel8.Margin = New System.Windows.Forms.Padding(0)
        Me.LargeGridLabel8.Name = "GcLL8"
        Me.LargeGridLabel8.Size = New System.Drawing.Size(30, 30)
        Me.LargeGridLabel8.TabIndex = 1022
        Me.LargeGridLabel8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.LargeGridLabel8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel79
        '
        Me.GridLabel79.BackColor = System.Drawing.Color.White
        Me.GridLabel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel79.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel79.Location = New System.Drawing.Point(585, 328)
        Me.GridLabel79.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel79.Name = "GcL79"
        Me.GridLabel79.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel79.TabIndex = 1021
        Me.GridLabel79.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel79.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel78
        '
        Me.GridLabel78.BackColor = System.Drawing.Color.White
        Me.GridLabel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel78.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel78.Location = New System.Drawing.Point(556, 328)
        Me.GridLabel78.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel78.Name = "GcL78"
        Me.GridLabel78.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel78.TabIndex = 1020
        Me.GridLabel78.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel78.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel77
        '
        Me.GridLabel77.BackColor = System.Drawing.Color.White
        Me.GridLabel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel77.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel77.Location = New System.Drawing.Point(527, 328)
        Me.GridLabel77.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel77.Name = "GcL77"
        Me.GridLabel77.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel77.TabIndex = 1019
        Me.GridLabel77.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel77.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel76
        '
        Me.GridLabel76.BackColor = System.Drawing.Color.White
        Me.GridLabel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel76.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel76.Location = New System.Drawing.Point(498, 328)
        Me.GridLabel76.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel76.Name = "GcL76"
        Me.GridLabel76.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel76.TabIndex = 1018
        Me.GridLabel76.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel76.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel75
        '
        Me.GridLabel75.BackColor = System.Drawing.Color.White
        Me.GridLabel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel75.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel75.Location = New System.Drawing.Point(469, 328)
        Me.GridLabel75.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel75.Name = "GcL75"
        Me.GridLabel75.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel75.TabIndex = 1017
        Me.GridLabel75.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel75.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel74
        '
        Me.GridLabel74.BackColor = System.Drawing.Color.White
        Me.GridLabel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel74.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel74.Location = New System.Drawing.Point(440, 328)
        Me.GridLabel74.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel74.Name = "GcL74"
        Me.GridLabel74.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel74.TabIndex = 1016
        Me.GridLabel74.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel74.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel73
        '
        Me.GridLabel73.BackColor = System.Drawing.Color.White
        Me.GridLabel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel73.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel73.Location = New System.Drawing.Point(411, 328)
        Me.GridLabel73.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel73.Name = "GcL73"
        Me.GridLabel73.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel73.TabIndex = 1015
        Me.GridLabel73.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel73.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel72
        '
        Me.GridLabel72.BackColor = System.Drawing.Color.White
        Me.GridLabel72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel72.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel72.Location = New System.Drawing.Point(382, 328)
        Me.GridLabel72.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel72.Name = "GcL72"
        Me.GridLabel72.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel72.TabIndex = 1014
        Me.GridLabel72.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel72.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel71
        '
        Me.GridLabel71.BackColor = System.Drawing.Color.White
        Me.GridLabel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel71.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel71.Location = New System.Drawing.Point(353, 328)
        Me.GridLabel71.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel71.Name = "GcL71"
        Me.GridLabel71.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel71.TabIndex = 1013
        Me.GridLabel71.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel71.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'LargeGridLabel7
        '
        Me.LargeGridLabel7.BackColor = System.Drawing.Color.White
        Me.LargeGridLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LargeGridLabel7.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LargeGridLabel7.Location = New System.Drawing.Point(324, 328)
        Me.LargeGridLabel7.Margin = New System.Windows.Forms.Padding(0)
        Me.LargeGridLabel7.Name = "GcLL7"
        Me.LargeGridLabel7.Size = New System.Drawing.Size(30, 30)
        Me.LargeGridLabel7.TabIndex = 1012
        Me.LargeGridLabel7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.LargeGridLabel7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel69
        '
        Me.GridLabel69.BackColor = System.Drawing.Color.White
        Me.GridLabel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel69.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel69.Location = New System.Drawing.Point(585, 299)
        Me.GridLabel69.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel69.Name = "GcL69"
        Me.GridLabel69.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel69.TabIndex = 1011
        Me.GridLabel69.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel69.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel68
        '
        Me.GridLabel68.BackColor = System.Drawing.Color.White
        Me.GridLabel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel68.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel68.Location = New System.Drawing.Point(556, 299)
        Me.GridLabel68.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel68.Name = "GcL68"
        Me.GridLabel68.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel68.TabIndex = 1010
        Me.GridLabel68.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel68.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel67
        '
        Me.GridLabel67.BackColor = System.Drawing.Color.White
        Me.GridLabel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel67.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel67.Location = New System.Drawing.Point(527, 299)
        Me.GridLabel67.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel67.Name = "GcL67"
        Me.GridLabel67.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel67.TabIndex = 1009
        Me.GridLabel67.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel67.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel66
        '
        Me.GridLabel66.BackColor = System.Drawing.Color.White
        Me.GridLabel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel66.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel66.Location = New System.Drawing.Point(498, 299)
        Me.GridLabel66.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel66.Name = "GcL66"
        Me.GridLabel66.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel66.TabIndex = 1008
        Me.GridLabel66.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel66.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel65
        '
        Me.GridLabel65.BackColor = System.Drawing.Color.White
        Me.GridLabel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel65.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel65.Location = New System.Drawing.Point(469, 299)
        Me.GridLabel65.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel65.Name = "GcL65"
        Me.GridLabel65.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel65.TabIndex = 1007
        Me.GridLabel65.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel65.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel64
        '
        Me.GridLabel64.BackColor = System.Drawing.Color.White
        Me.GridLabel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel64.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel64.Location = New System.Drawing.Point(440, 299)
        Me.GridLabel64.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel64.Name = "GcL64"
        Me.GridLabel64.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel64.TabIndex = 1006
        Me.GridLabel64.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel64.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel63
        '
        Me.GridLabel63.BackColor = System.Drawing.Color.White
        Me.GridLabel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel63.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel63.Location = New System.Drawing.Point(411, 299)
        Me.GridLabel63.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel63.Name = "GcL63"
        Me.GridLabel63.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel63.TabIndex = 1005
        Me.GridLabel63.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel63.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel62
        '
        Me.GridLabel62.BackColor = System.Drawing.Color.White
        Me.GridLabel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel62.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel62.Location = New System.Drawing.Point(382, 299)
        Me.GridLabel62.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel62.Name = "GcL62"
        Me.GridLabel62.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel62.TabIndex = 1004
        Me.GridLabel62.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel62.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel61
        '
        Me.GridLabel61.BackColor = System.Drawing.Color.White
        Me.GridLabel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel61.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel61.Location = New System.Drawing.Point(353, 299)
        Me.GridLabel61.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel61.Name = "GcL61"
        Me.GridLabel61.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel61.TabIndex = 1003
        Me.GridLabel61.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel61.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'LargeGridLabel6
        '
        Me.LargeGridLabel6.BackColor = System.Drawing.Color.White
        Me.LargeGridLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LargeGridLabel6.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LargeGridLabel6.Location = New System.Drawing.Point(324, 299)
        Me.LargeGridLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.LargeGridLabel6.Name = "GcLL6"
        Me.LargeGridLabel6.Size = New System.Drawing.Size(30, 30)
        Me.LargeGridLabel6.TabIndex = 1002
        Me.LargeGridLabel6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.LargeGridLabel6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel59
        '
        Me.GridLabel59.BackColor = System.Drawing.Color.White
        Me.GridLabel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel59.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel59.Location = New System.Drawing.Point(585, 270)
        Me.GridLabel59.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel59.Name = "GcL59"
        Me.GridLabel59.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel59.TabIndex = 1001
        Me.GridLabel59.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel59.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel58
        '
        Me.GridLabel58.BackColor = System.Drawing.Color.White
        Me.GridLabel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel58.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel58.Location = New System.Drawing.Point(556, 270)
        Me.GridLabel58.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel58.Name = "GcL58"
        Me.GridLabel58.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel58.TabIndex = 1000
        Me.GridLabel58.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel58.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel57
        '
        Me.GridLabel57.BackColor = System.Drawing.Color.White
        Me.GridLabel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel57.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel57.Location = New System.Drawing.Point(527, 270)
        Me.GridLabel57.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel57.Name = "GcL57"
        Me.GridLabel57.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel57.TabIndex = 999
        Me.GridLabel57.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel57.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel56
        '
        Me.GridLabel56.BackColor = System.Drawing.Color.White
        Me.GridLabel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel56.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel56.Location = New System.Drawing.Point(498, 270)
        Me.GridLabel56.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel56.Name = "GcL56"
        Me.GridLabel56.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel56.TabIndex = 998
        Me.GridLabel56.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel56.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel55
        '
        Me.GridLabel55.BackColor = System.Drawing.Color.White
        Me.GridLabel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel55.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel55.Location = New System.Drawing.Point(469, 270)
        Me.GridLabel55.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel55.Name = "GcL55"
        Me.GridLabel55.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel55.TabIndex = 997
        Me.GridLabel55.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel55.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel54
        '
        Me.GridLabel54.BackColor = System.Drawing.Color.White
        Me.GridLabel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel54.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel54.Location = New System.Drawing.Point(440, 270)
        Me.GridLabel54.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel54.Name = "GcL54"
        Me.GridLabel54.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel54.TabIndex = 996
        Me.GridLabel54.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel54.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel53
        '
        Me.GridLabel53.BackColor = System.Drawing.Color.White
        Me.GridLabel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel53.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel53.Location = New System.Drawing.Point(411, 270)
        Me.GridLabel53.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel53.Name = "GcL53"
        Me.GridLabel53.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel53.TabIndex = 995
        Me.GridLabel53.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel53.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel52
        '
        Me.GridLabel52.BackColor = System.Drawing.Color.White
        Me.GridLabel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel52.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel52.Location = New System.Drawing.Point(382, 270)
        Me.GridLabel52.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel52.Name = "GcL52"
        Me.GridLabel52.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel52.TabIndex = 994
        Me.GridLabel52.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel52.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel51
        '
        Me.GridLabel51.BackColor = System.Drawing.Color.White
        Me.GridLabel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel51.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel51.Location = New System.Drawing.Point(353, 270)
        Me.GridLabel51.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel51.Name = "GcL51"
        Me.GridLabel51.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel51.TabIndex = 993
        Me.GridLabel51.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel51.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'LargeGridLabel5
        '
        Me.LargeGridLabel5.BackColor = System.Drawing.Color.White
        Me.LargeGridLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LargeGridLabel5.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LargeGridLabel5.Location = New System.Drawing.Point(324, 270)
        Me.LargeGridLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.LargeGridLabel5.Name = "GcLL5"
        Me.LargeGridLabel5.Size = New System.Drawing.Size(30, 30)
        Me.LargeGridLabel5.TabIndex = 992
        Me.LargeGridLabel5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.LargeGridLabel5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel49
        '
        Me.GridLabel49.BackColor = System.Drawing.Color.White
        Me.GridLabel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel49.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel49.Location = New System.Drawing.Point(585, 241)
        Me.GridLabel49.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel49.Name = "GcL49"
        Me.GridLabel49.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel49.TabIndex = 991
        Me.GridLabel49.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel49.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel48
        '
        Me.GridLabel48.BackColor = System.Drawing.Color.White
        Me.GridLabel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel48.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel48.Location = New System.Drawing.Point(556, 241)
        Me.GridLabel48.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel48.Name = "GcL48"
        Me.GridLabel48.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel48.TabIndex = 990
        Me.GridLabel48.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel48.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel47
        '
        Me.GridLabel47.BackColor = System.Drawing.Color.White
        Me.GridLabel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel47.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel47.Location = New System.Drawing.Point(527, 241)
        Me.GridLabel47.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel47.Name = "GcL47"
        Me.GridLabel47.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel47.TabIndex = 989
        Me.GridLabel47.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel47.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel46
        '
        Me.GridLabel46.BackColor = System.Drawing.Color.White
        Me.GridLabel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel46.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel46.Location = New System.Drawing.Point(498, 241)
        Me.GridLabel46.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel46.Name = "GcL46"
        Me.GridLabel46.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel46.TabIndex = 988
        Me.GridLabel46.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel46.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel45
        '
        Me.GridLabel45.BackColor = System.Drawing.Color.White
        Me.GridLabel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel45.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel45.Location = New System.Drawing.Point(469, 241)
        Me.GridLabel45.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel45.Name = "GcL45"
        Me.GridLabel45.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel45.TabIndex = 987
        Me.GridLabel45.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel45.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel44
        '
        Me.GridLabel44.BackColor = System.Drawing.Color.White
        Me.GridLabel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel44.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel44.Location = New System.Drawing.Point(440, 241)
        Me.GridLabel44.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel44.Name = "GcL44"
        Me.GridLabel44.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel44.TabIndex = 986
        Me.GridLabel44.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel44.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel43
        '
        Me.GridLabel43.BackColor = System.Drawing.Color.White
        Me.GridLabel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel43.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel43.Location = New System.Drawing.Point(411, 241)
        Me.GridLabel43.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel43.Name = "GcL43"
        Me.GridLabel43.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel43.TabIndex = 985
        Me.GridLabel43.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel43.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel42
        '
        Me.GridLabel42.BackColor = System.Drawing.Color.White
        Me.GridLabel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel42.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel42.Location = New System.Drawing.Point(382, 241)
        Me.GridLabel42.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel42.Name = "GcL42"
        Me.GridLabel42.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel42.TabIndex = 984
        Me.GridLabel42.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel42.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel41
        '
        Me.GridLabel41.BackColor = System.Drawing.Color.White
        Me.GridLabel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel41.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel41.Location = New System.Drawing.Point(353, 241)
        Me.GridLabel41.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel41.Name = "GcL41"
        Me.GridLabel41.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel41.TabIndex = 983
        Me.GridLabel41.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel41.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'LargeGridLabel4
        '
        Me.LargeGridLabel4.BackColor = System.Drawing.Color.White
        Me.LargeGridLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LargeGridLabel4.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LargeGridLabel4.Location = New System.Drawing.Point(324, 241)
        Me.LargeGridLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.LargeGridLabel4.Name = "GcLL4"
        Me.LargeGridLabel4.Size = New System.Drawing.Size(30, 30)
        Me.LargeGridLabel4.TabIndex = 982
        Me.LargeGridLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.LargeGridLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel39
        '
        Me.GridLabel39.BackColor = System.Drawing.Color.White
        Me.GridLabel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel39.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel39.Location = New System.Drawing.Point(585, 212)
        Me.GridLabel39.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel39.Name = "GcL39"
        Me.GridLabel39.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel39.TabIndex = 981
        Me.GridLabel39.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel39.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel38
        '
        Me.GridLabel38.BackColor = System.Drawing.Color.White
        Me.GridLabel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel38.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel38.Location = New System.Drawing.Point(556, 212)
        Me.GridLabel38.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel38.Name = "GcL38"
        Me.GridLabel38.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel38.TabIndex = 980
        Me.GridLabel38.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel38.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel37
        '
        Me.GridLabel37.BackColor = System.Drawing.Color.White
        Me.GridLabel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel37.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel37.Location = New System.Drawing.Point(527, 212)
        Me.GridLabel37.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel37.Name = "GcL37"
        Me.GridLabel37.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel37.TabIndex = 979
        Me.GridLabel37.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel37.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel36
        '
        Me.GridLabel36.BackColor = System.Drawing.Color.White
        Me.GridLabel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel36.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel36.Location = New System.Drawing.Point(498, 212)
        Me.GridLabel36.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel36.Name = "GcL36"
        Me.GridLabel36.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel36.TabIndex = 978
        Me.GridLabel36.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel36.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel35
        '
        Me.GridLabel35.BackColor = System.Drawing.Color.White
        Me.GridLabel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel35.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel35.Location = New System.Drawing.Point(469, 212)
        Me.GridLabel35.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel35.Name = "GcL35"
        Me.GridLabel35.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel35.TabIndex = 977
        Me.GridLabel35.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel35.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel34
        '
        Me.GridLabel34.BackColor = System.Drawing.Color.White
        Me.GridLabel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel34.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel34.Location = New System.Drawing.Point(440, 212)
        Me.GridLabel34.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel34.Name = "GcL34"
        Me.GridLabel34.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel34.TabIndex = 976
        Me.GridLabel34.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel34.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel33
        '
        Me.GridLabel33.BackColor = System.Drawing.Color.White
        Me.GridLabel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel33.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel33.Location = New System.Drawing.Point(411, 212)
        Me.GridLabel33.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel33.Name = "GcL33"
        Me.GridLabel33.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel33.TabIndex = 975
        Me.GridLabel33.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel33.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel32
        '
        Me.GridLabel32.BackColor = System.Drawing.Color.White
        Me.GridLabel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel32.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel32.Location = New System.Drawing.Point(382, 212)
        Me.GridLabel32.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel32.Name = "GcL32"
        Me.GridLabel32.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel32.TabIndex = 974
        Me.GridLabel32.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel32.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel31
        '
        Me.GridLabel31.BackColor = System.Drawing.Color.White
        Me.GridLabel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel31.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel31.Location = New System.Drawing.Point(353, 212)
        Me.GridLabel31.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel31.Name = "GcL31"
        Me.GridLabel31.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel31.TabIndex = 973
        Me.GridLabel31.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel31.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'LargeGridLabel3
        '
        Me.LargeGridLabel3.BackColor = System.Drawing.Color.White
        Me.LargeGridLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LargeGridLabel3.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LargeGridLabel3.Location = New System.Drawing.Point(324, 212)
        Me.LargeGridLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.LargeGridLabel3.Name = "GcLL3"
        Me.LargeGridLabel3.Size = New System.Drawing.Size(30, 30)
        Me.LargeGridLabel3.TabIndex = 972
        Me.LargeGridLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.LargeGridLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel29
        '
        Me.GridLabel29.BackColor = System.Drawing.Color.White
        Me.GridLabel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel29.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel29.Location = New System.Drawing.Point(585, 183)
        Me.GridLabel29.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel29.Name = "GcL29"
        Me.GridLabel29.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel29.TabIndex = 971
        Me.GridLabel29.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel29.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel28
        '
        Me.GridLabel28.BackColor = System.Drawing.Color.White
        Me.GridLabel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel28.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel28.Location = New System.Drawing.Point(556, 183)
        Me.GridLabel28.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel28.Name = "GcL28"
        Me.GridLabel28.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel28.TabIndex = 970
        Me.GridLabel28.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel28.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel27
        '
        Me.GridLabel27.BackColor = System.Drawing.Color.White
        Me.GridLabel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel27.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel27.Location = New System.Drawing.Point(527, 183)
        Me.GridLabel27.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel27.Name = "GcL27"
        Me.GridLabel27.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel27.TabIndex = 969
        Me.GridLabel27.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel27.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel26
        '
        Me.GridLabel26.BackColor = System.Drawing.Color.White
        Me.GridLabel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel26.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel26.Location = New System.Drawing.Point(498, 183)
        Me.GridLabel26.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel26.Name = "GcL26"
        Me.GridLabel26.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel26.TabIndex = 968
        Me.GridLabel26.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel26.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel25
        '
        Me.GridLabel25.BackColor = System.Drawing.Color.White
        Me.GridLabel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel25.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel25.Location = New System.Drawing.Point(469, 183)
        Me.GridLabel25.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel25.Name = "GcL25"
        Me.GridLabel25.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel25.TabIndex = 967
        Me.GridLabel25.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel25.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel24
        '
        Me.GridLabel24.BackColor = System.Drawing.Color.White
        Me.GridLabel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel24.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel24.Location = New System.Drawing.Point(440, 183)
        Me.GridLabel24.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel24.Name = "GcL24"
        Me.GridLabel24.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel24.TabIndex = 966
        Me.GridLabel24.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel24.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel23
        '
        Me.GridLabel23.BackColor = System.Drawing.Color.White
        Me.GridLabel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel23.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel23.Location = New System.Drawing.Point(411, 183)
        Me.GridLabel23.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel23.Name = "GcL23"
        Me.GridLabel23.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel23.TabIndex = 965
        Me.GridLabel23.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel23.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel22
        '
        Me.GridLabel22.BackColor = System.Drawing.Color.White
        Me.GridLabel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel22.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel22.Location = New System.Drawing.Point(382, 183)
        Me.GridLabel22.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel22.Name = "GcL22"
        Me.GridLabel22.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel22.TabIndex = 964
        Me.GridLabel22.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel22.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GridLabel21
        '
        Me.GridLabel21.BackColor = System.Drawing.Color.White
        Me.GridLabel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridLabel21.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GridLabel21.Location = New System.Drawing.Point(353, 183)
        Me.GridLabel21.Margin = New System.Windows.Forms.Padding(0)
        Me.GridLabel21.Name = "GcL21"
        Me.GridLabel21.Size = New System.Drawing.Size(30, 30)
        Me.GridLabel21.TabIndex = 963
        Me.GridLabel21.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GridLabel21.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'LeftLabel2
        '
        Me.LeftLabel2.BackColor = System.Drawing.Color.White
        Me.LeftLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftLabel2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LeftLabel2.Location = New System.Drawing.Point(324, 183)
        Me.LeftLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.LeftLabel2.Name = "GcLL2"
        Me.LeftLabel2.Size = New System.Drawing.Size(30, 30)
        Me.LeftLabel2.TabIndex = 962
        Me.LeftLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.LeftLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel19
        '
        Me.AnswerLabel19.BackColor = System.Drawing.Color.White
        Me.AnswerLabel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel19.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerLabel19.Location = New System.Drawing.Point(585, 154)
        Me.AnswerLabel19.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel19.Name = "GcL19"
        Me.AnswerLabel19.Size = New System.Drawing.Size(30, 30)
        Me.AnswerLabel19.TabIndex = 961
        Me.AnswerLabel19.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel19.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel18
        '
        Me.AnswerLabel18.BackColor = System.Drawing.Color.White
        Me.AnswerLabel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel18.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerLabel18.Location = New System.Drawing.Point(556, 154)
        Me.AnswerLabel18.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel18.Name = "GcL18"
        Me.AnswerLabel18.Size = New System.Drawing.Size(30, 30)
        Me.AnswerLabel18.TabIndex = 960
        Me.AnswerLabel18.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel18.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel17
        '
        Me.AnswerLabel17.BackColor = System.Drawing.Color.White
        Me.AnswerLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel17.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerLabel17.Location = New System.Drawing.Point(527, 154)
        Me.AnswerLabel17.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel17.Name = "GcL17"
        Me.AnswerLabel17.Size = New System.Drawing.Size(30, 30)
        Me.AnswerLabel17.TabIndex = 959
        Me.AnswerLabel17.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel17.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel16
        '
        Me.AnswerLabel16.BackColor = System.Drawing.Color.White
        Me.AnswerLabel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel16.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerLabel16.Location = New System.Drawing.Point(498, 154)
        Me.AnswerLabel16.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel16.Name = "GcL16"
        Me.AnswerLabel16.Size = New System.Drawing.Size(30, 30)
        Me.AnswerLabel16.TabIndex = 958
        Me.AnswerLabel16.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel16.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel15
        '
        Me.AnswerLabel15.BackColor = System.Drawing.Color.White
        Me.AnswerLabel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel15.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerLabel15.Location = New System.Drawing.Point(469, 154)
        Me.AnswerLabel15.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel15.Name = "GcL15"
        Me.AnswerLabel15.Size = New System.Drawing.Size(30, 30)
        Me.AnswerLabel15.TabIndex = 957
        Me.AnswerLabel15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel9
        '
        Me.TopLabel9.BackColor = System.Drawing.Color.White
        Me.TopLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel9.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TopLabel9.Location = New System.Drawing.Point(585, 125)
        Me.TopLabel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel9.Name = "GcLT9"
        Me.TopLabel9.Size = New System.Drawing.Size(30, 30)
        Me.TopLabel9.TabIndex = 956
        Me.TopLabel9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.TopLabel9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel8
        '
        Me.TopLabel8.BackColor = System.Drawing.Color.White
        Me.TopLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel8.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TopLabel8.Location = New System.Drawing.Point(556, 125)
        Me.TopLabel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel8.Name = "GcLT8"
        Me.TopLabel8.Size = New System.Drawing.Size(30, 30)
        Me.TopLabel8.TabIndex = 955
        Me.TopLabel8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.TopLabel8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel7
        '
        Me.TopLabel7.BackColor = System.Drawing.Color.White
        Me.TopLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel7.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TopLabel7.Location = New System.Drawing.Point(527, 125)
        Me.TopLabel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel7.Name = "GcLT7"
        Me.TopLabel7.Size = New System.Drawing.Size(30, 30)
        Me.TopLabel7.TabIndex = 954
        Me.TopLabel7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.TopLabel7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel6
        '
        Me.TopLabel6.BackColor = System.Drawing.Color.White
        Me.TopLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel6.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TopLabel6.Location = New System.Drawing.Point(498, 125)
        Me.TopLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel6.Name = "GcLT6"
        Me.TopLabel6.Size = New System.Drawing.Size(30, 30)
        Me.TopLabel6.TabIndex = 953
        Me.TopLabel6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.TopLabel6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel5
        '
        Me.TopLabel5.BackColor = System.Drawing.Color.White
        Me.TopLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel5.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TopLabel5.Location = New System.Drawing.Point(469, 125)
        Me.TopLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel5.Name = "GcLT5"
        Me.TopLabel5.Size = New System.Drawing.Size(30, 30)
        Me.TopLabel5.TabIndex = 952
        Me.TopLabel5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.TopLabel5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcButtonAgainB.TabIndex = 951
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
        Me.GcLabel.TabIndex = 950
        Me.GcLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLTime.TabIndex = 949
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
        Me.GcLabel2.TabIndex = 948
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel14
        '
        Me.AnswerLabel14.BackColor = System.Drawing.Color.White
        Me.AnswerLabel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel14.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerLabel14.Location = New System.Drawing.Point(440, 154)
        Me.AnswerLabel14.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel14.Name = "GcL14"
        Me.AnswerLabel14.Size = New System.Drawing.Size(30, 30)
        Me.AnswerLabel14.TabIndex = 947
        Me.AnswerLabel14.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel14.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel13
        '
        Me.AnswerLabel13.BackColor = System.Drawing.Color.White
        Me.AnswerLabel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel13.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerLabel13.Location = New System.Drawing.Point(411, 154)
        Me.AnswerLabel13.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel13.Name = "GcL13"
        Me.AnswerLabel13.Size = New System.Drawing.Size(30, 30)
        Me.AnswerLabel13.TabIndex = 946
        Me.AnswerLabel13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel12
        '
        Me.AnswerLabel12.BackColor = System.Drawing.Color.White
        Me.AnswerLabel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel12.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerLabel12.Location = New System.Drawing.Point(382, 154)
        Me.AnswerLabel12.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel12.Name = "GcL12"
        Me.AnswerLabel12.Size = New System.Drawing.Size(30, 30)
        Me.AnswerLabel12.TabIndex = 945
        Me.AnswerLabel12.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel12.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel11
        '
        Me.AnswerLabel11.BackColor = System.Drawing.Color.White
        Me.AnswerLabel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel11.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerLabel11.Location = New System.Drawing.Point(353, 154)
        Me.AnswerLabel11.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel11.Name = "GcL11"
        Me.AnswerLabel11.Size = New System.Drawing.Size(30, 30)
        Me.AnswerLabel11.TabIndex = 944
        Me.AnswerLabel11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'LeftLabel1
        '
        Me.LeftLabel1.BackColor = System.Drawing.Color.White
        Me.LeftLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LeftLabel1.Location = New System.Drawing.Point(324, 154)
        Me.LeftLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.LeftLabel1.Name = "GcLL1"
        Me.LeftLabel1.Size = New System.Drawing.Size(30, 30)
        Me.LeftLabel1.TabIndex = 943
        Me.LeftLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.LeftLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel4
        '
        Me.TopLabel4.BackColor = System.Drawing.Color.White
        Me.TopLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel4.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TopLabel4.Location = New System.Drawing.Point(440, 125)
        Me.TopLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel4.Name = "GcLT4"
        Me.TopLabel4.Size = New System.Drawing.Size(30, 30)
        Me.TopLabel4.TabIndex = 942
        Me.TopLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.TopLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel3
        '
        Me.TopLabel3.BackColor = System.Drawing.Color.White
        Me.TopLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel3.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TopLabel3.Location = New System.Drawing.Point(411, 125)
        Me.TopLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel3.Name = "GcLT3"
        Me.TopLabel3.Size = New System.Drawing.Size(30, 30)
        Me.TopLabel3.TabIndex = 941
        Me.TopLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.TopLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel2
        '
        Me.TopLabel2.BackColor = System.Drawing.Color.White
        Me.TopLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TopLabel2.Location = New System.Drawing.Point(382, 125)
        Me.TopLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel2.Name = "GcLT2"
        Me.TopLabel2.Size = New System.Drawing.Size(30, 30)
        Me.TopLabel2.TabIndex = 940
        Me.TopLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.TopLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel1
        '
        Me.TopLabel1.BackColor = System.Drawing.Color.White
        Me.TopLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TopLabel1.Location = New System.Drawing.Point(353, 125)
        Me.TopLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel1.Name = "GcLT1"
        Me.TopLabel1.Size = New System.Drawing.Size(30, 30)
        Me.TopLabel1.TabIndex = 939
        Me.TopLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.TopLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLabel1
        '
        Me.GcLabel1.BackColor = System.Drawing.Color.White
        Me.GcLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(324, 125)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(30, 30)
        Me.GcLabel1.TabIndex = 938
        Me.GcLabel1.Text = "+"
        Me.GcLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcButtonStartB.TabIndex = 937
        Me.GcButtonStartB.TabStop = False
        Me.GcButtonStartB.Text = "はじめる"
        Me.GcButtonStartB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonStartB.UseVisualStyleBackColor = True
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 53)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 935
        Me.Lname.Text = "百ます計算"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.GcButtonEnd.TabIndex = 936
        Me.GcButtonEnd.TabStop = False
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = True
        '
        'GcButtonRecord
        '
        Me.GcButtonRecord.ActiveImage = CType(resources.GetObject("GcButtonRecord.ActiveImage"), System.Drawing.Image)
        Me.GcButtonRecord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonRecord.DisableImage = CType(resources.GetObject("GcButtonRecord.DisableImage"), System.Drawing.Image)
        Me.GcButtonRecord.Enabled = False
        Me.GcButtonRecord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonRecord.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonRecord.ForeColor = System.Drawing.Color.White
        Me.GcButtonRecord.HoverImage = CType(resources.GetObject("GcButtonRecord.HoverImage"), System.Drawing.Image)
        Me.GcButtonRecord.Location = New System.Drawing.Point(173, 125)
        Me.GcButtonRecord.Name = "GcButtonRecord"
        Me.GcButtonRecord.NormalImage = CType(resources.GetObject("GcButtonRecord.NormalImage"), System.Drawing.Image)
        Me.GcButtonRecord.PressedImage = CType(resources.GetObject("GcButtonRecord.PressedImage"), System.Drawing.Image)
        Me.GcButtonRecord.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonRecord.TabIndex = 1099
        Me.GcButtonRecord.TabStop = False
        Me.GcButtonRecord.Text = "もんだいをきろくする"
        Me.GcButtonRecord.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonRecord.UseVisualStyleBackColor = True
        Me.GcButtonRecord.Visible = False
        '
        'GcButtonPlayback
        '
        Me.GcButtonPlayback.ActiveImage = CType(resources.GetObject("GcButtonPlayback.ActiveImage"), System.Drawing.Image)
        Me.GcButtonPlayback.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonPlayback.DisableImage = CType(resources.GetObject("GcButtonPlayback.DisableImage"), System.Drawing.Image)
        Me.GcButtonPlayback.Enabled = False
        Me.GcButtonPlayback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonPlayback.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonPlayback.ForeColor = System.Drawing.Color.White
        Me.GcButtonPlayback.HoverImage = CType(resources.GetObject("GcButtonPlayback.HoverImage"), System.Drawing.Image)
        Me.GcButtonPlayback.Location = New System.Drawing.Point(173, 170)
        Me.GcButtonPlayback.Name = "GcButtonPlayback"
        Me.GcButtonPlayback.NormalImage = CType(resources.GetObject("GcButtonPlayback.NormalImage"), System.Drawing.Image)
        Me.GcButtonPlayback.PressedImage = CType(resources.GetObject("GcButtonPlayback.PressedImage"), System.Drawing.Image)
        Me.GcButtonPlayback.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonPlayback.TabIndex = 1100
        Me.GcButtonPlayback.TabStop = False
        Me.GcButtonPlayback.Text = "きろくしたもんだい"
        Me.GcButtonPlayback.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonPlayback.UseVisualStyleBackColor = True
        Me.GcButtonPlayback.Visible = False
        '
        'f演習すうトレ百ます
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcButtonPlayback)
        Me.Controls.Add(Me.GcButtonRecord)
        Me.Controls.Add(Me.ResultLabel4)
        Me.Controls.Add(Me.GcShapeHome)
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
        Me.Controls.Add(Me.CorrectLabel3)
        Me.Controls.Add(Me.CorrectLabel2)
        Me.Controls.Add(Me.CorrectLabel1)
        Me.Controls.Add(Me.ResultLabel3)
        Me.Controls.Add(Me.GcLline4)
        Me.Controls.Add(Me.GcLline3)
        Me.Controls.Add(Me.GcLline2)
        Me.Controls.Add(Me.GcLline1)
        Me.Controls.Add(Me.ResultPicture3)
        Me.Controls.Add(Me.ResultPicture2)
        Me.Controls.Add(Me.ResultPicture1)
        Me.Controls.Add(Me.GcLBTime)
        Me.Controls.Add(Me.GcLTime3)
        Me.Controls.Add(Me.GcLTime2)
        Me.Controls.Add(Me.GcLTime1)
        Me.Controls.Add(Me.ResultLabel2)
        Me.Controls.Add(Me.ResultLabel1)
        Me.Controls.Add(Me.WinLabel)
        Me.Controls.Add(Me.GcL110)
        Me.Controls.Add(Me.GcL109)
        Me.Controls.Add(Me.GcL108)
        Me.Controls.Add(Me.GcL107)
        Me.Controls.Add(Me.GcL106)
        Me.Controls.Add(Me.GcL105)
        Me.Controls.Add(Me.GcL104)
        Me.Controls.Add(Me.GcL103)
        Me.Controls.Add(Me.GcL102)
        Me.Controls.Add(Me.GcL101)
        Me.Controls.Add(Me.GcLL10)
        Me.Controls.Add(Me.GcL100)
        Me.Controls.Add(Me.GcL90)
        Me.Controls.Add(Me.GcL80)
        Me.Controls.Add(Me.GcL70)
        Me.Controls.Add(Me.GcL60)
        Me.Controls.Add(Me.GcL50)
        Me.Controls.Add(Me.GcL40)
        Me.Controls.Add(Me.GcL30)
        Me.Controls.Add(Me.GcL20)
        Me.Controls.Add(Me.TitleLabel10)
        Me.Controls.Add(Me.GridLabel99)
        Me.Controls.Add(Me.GridLabel98)
        Me.Controls.Add(Me.GridLabel97)
        Me.Controls.Add(Me.GridLabel96)
        Me.Controls.Add(Me.GridLabel95)
        Me.Controls.Add(Me.GridLabel94)
        Me.Controls.Add(Me.GridLabel93)
        Me.Controls.Add(Me.GridLabel92)
        Me.Controls.Add(Me.GridLabel91)
        Me.Controls.Add(Me.LargeGridLabel9)
        Me.Controls.Add(Me.GridLabel89)
        Me.Controls.Add(Me.GridLabel88)
        Me.Controls.Add(Me.GridLabel87)
        Me.Controls.Add(Me.GridLabel86)
        Me.Controls.Add(Me.GridLabel85)
        Me.Controls.Add(Me.GridLabel84)
        Me.Controls.Add(Me.GridLabel83)
        Me.Controls.Add(Me.GridLabel82)
        Me.Controls.Add(Me.GridLabel81)
        Me.Controls.Add(Me.LargeGridLabel8)
        Me.Controls.Add(Me.GridLabel79)
        Me.Controls.Add(Me.GridLabel78)
        Me.Controls.Add(Me.GridLabel77)
        Me.Controls.Add(Me.GridLabel76)
        Me.Controls.Add(Me.GridLabel75)
        Me.Controls.Add(Me.GridLabel74)
        Me.Controls.Add(Me.GridLabel73)
        Me.Controls.Add(Me.GridLabel72)
        Me.Controls.Add(Me.GridLabel71)
        Me.Controls.Add(Me.LargeGridLabel7)
        Me.Controls.Add(Me.GridLabel69)
        Me.Controls.Add(Me.GridLabel68)
        Me.Controls.Add(Me.GridLabel67)
        Me.Controls.Add(Me.GridLabel66)
        Me.Controls.Add(Me.GridLabel65)
        Me.Controls.Add(Me.GridLabel64)
        Me.Controls.Add(Me.GridLabel63)
        Me.Controls.Add(Me.GridLabel62)
        Me.Controls.Add(Me.GridLabel61)
        Me.Controls.Add(Me.LargeGridLabel6)
        Me.Controls.Add(Me.GridLabel59)
        Me.Controls.Add(Me.GridLabel58)
        Me.Controls.Add(Me.GridLabel57)
        Me.Controls.Add(Me.GridLabel56)
        Me.Controls.Add(Me.GridLabel55)
        Me.Controls.Add(Me.GridLabel54)
        Me.Controls.Add(Me.GridLabel53)
        Me.Controls.Add(Me.GridLabel52)
        Me.Controls.Add(Me.GridLabel51)
        Me.Controls.Add(Me.LargeGridLabel5)
        Me.Controls.Add(Me.GridLabel49)
        Me.Controls.Add(Me.GridLabel48)
        Me.Controls.Add(Me.GridLabel47)
        Me.Controls.Add(Me.GridLabel46)
        Me.Controls.Add(Me.GridLabel45)
        Me.Controls.Add(Me.GridLabel44)
        Me.Controls.Add(Me.GridLabel43)
        Me.Controls.Add(Me.GridLabel42)
        Me.Controls.Add(Me.GridLabel41)
        Me.Controls.Add(Me.LargeGridLabel4)
        Me.Controls.Add(Me.GridLabel39)
        Me.Controls.Add(Me.GridLabel38)
        Me.Controls.Add(Me.GridLabel37)
        Me.Controls.Add(Me.GridLabel36)
        Me.Controls.Add(Me.GridLabel35)
        Me.Controls.Add(Me.GridLabel34)
        Me.Controls.Add(Me.GridLabel33)
        Me.Controls.Add(Me.GridLabel32)
        Me.Controls.Add(Me.GridLabel31)
        Me.Controls.Add(Me.LargeGridLabel3)
        Me.Controls.Add(Me.GridLabel29)
        Me.Controls.Add(Me.GridLabel28)
        Me.Controls.Add(Me.GridLabel27)
        Me.Controls.Add(Me.GridLabel26)
        Me.Controls.Add(Me.GridLabel25)
        Me.Controls.Add(Me.GridLabel24)
        Me.Controls.Add(Me.GridLabel23)
        Me.Controls.Add(Me.GridLabel22)
        Me.Controls.Add(Me.GridLabel21)
        Me.Controls.Add(Me.LeftLabel2)
        Me.Controls.Add(Me.AnswerLabel19)
        Me.Controls.Add(Me.AnswerLabel18)
        Me.Controls.Add(Me.AnswerLabel17)
        Me.Controls.Add(Me.AnswerLabel16)
        Me.Controls.Add(Me.AnswerLabel15)
        Me.Controls.Add(Me.TopLabel9)
        Me.Controls.Add(Me.TopLabel8)
        Me.Controls.Add(Me.TopLabel7)
        Me.Controls.Add(Me.TopLabel6)
        Me.Controls.Add(Me.TopLabel5)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcLabel)
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.AnswerLabel14)
        Me.Controls.Add(Me.AnswerLabel13)
        Me.Controls.Add(Me.AnswerLabel12)
        Me.Controls.Add(Me.AnswerLabel11)
        Me.Controls.Add(Me.LeftLabel1)
        Me.Controls.Add(Me.TopLabel4)
        Me.Controls.Add(Me.TopLabel3)
        Me.Controls.Add(Me.TopLabel2)
        Me.Controls.Add(Me.TopLabel1)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.AnswerInput)
        Me.Controls.Add(Me.GcLabelLv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f演習すうトレ百ます"
        Me.Text = "f演習すうトレ百ます"
        CType(Me.AnswerInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultPicture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultPicture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultPicture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
