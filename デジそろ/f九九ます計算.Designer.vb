Partial Class f九九ます計算
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f九九ます計算))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GcButtonPlayback = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonRecord = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.NumberInput = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.MessageLabel = New GrapeCity.Win.Buttons.GcLabel()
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
        Me.AnswerLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MultiplierLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OutputPicture3 = New System.Windows.Forms.PictureBox()
        Me.OutputPicture2 = New System.Windows.Forms.PictureBox()
        Me.OutputPicture1 = New System.Windows.Forms.PictureBox()
        Me.GcLBTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MultiplierLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MultiplierLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.WinLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel99 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel98 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel97 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel96 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel95 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel94 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel93 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel92 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel91 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LeftLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel89 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel88 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel87 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel86 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel85 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel84 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ProblemLabel83 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel82 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel81 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabelL8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel79 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel78 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel77 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel76 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel75 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel74 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel73 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel72 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel71 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabelL7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel69 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel68 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel67 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel66 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel65 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel64 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel63 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel62 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel61 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabelL6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel59 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel58 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel57 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel56 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel55 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel54 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel53 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel52 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel51 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabelL5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel49 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel48 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel47 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel46 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel45 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel44 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel43 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel42 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel41 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabelL4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel39 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel38 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel37 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel36 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel35 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel34 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel33 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel32 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel31 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabelL3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel29 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel28 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel27 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel26 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel25 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel24 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel23 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel22 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel21 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabelL2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel19 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel18 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel17 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel16 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabelT9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabelT8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabelT7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabelT6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabelT5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabel15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SlotLabel14 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel12 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LeftOperandLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopOperandLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopOperandLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopOperandLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopOperandLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        CType(Me.NumberInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputPicture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputPicture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputPicture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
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
        'NumberInput
        '
        Me.NumberInput.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.NumberInput.Fields.IntegerPart.MinDigits = 1
        Me.NumberInput.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.NumberInput.HideSelection = False
        Me.NumberInput.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.NumberInput.Location = New System.Drawing.Point(346, 356)
        Me.NumberInput.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.NumberInput.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumberInput.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.NumberInput.Name = "GcNum"
        Me.GcShortcut1.SetShortcuts(Me.NumberInput, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {CType(System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys), CType(System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys), CType(System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)}, New Object() {Me.NumberInput, Me.NumberInput, Me.NumberInput, Me.NumberInput}, New String() {"ShortcutClear", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.NumberInput.ShowRecommendedValue = True
        Me.NumberInput.Size = New System.Drawing.Size(200, 40)
        Me.NumberInput.TabIndex = 1081
        Me.NumberInput.Visible = False
        '
        'MessageLabel
        '
        Me.MessageLabel.BackColor = System.Drawing.Color.White
        Me.MessageLabel.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(779, 311)
        Me.MessageLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.MessageLabel.Name = "GcLM4"
        Me.MessageLabel.Size = New System.Drawing.Size(84, 15)
        Me.MessageLabel.TabIndex = 1098
        Me.MessageLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MessageLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        'AnswerLabel3
        '
        Me.AnswerLabel3.BackColor = System.Drawing.Color.Red
        Me.AnswerLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel3.ForeColor = System.Drawing.Color.White
        Me.AnswerLabel3.Location = New System.Drawing.Point(712, 275)
        Me.AnswerLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel3.Name = "GcLC3"
        Me.AnswerLabel3.Size = New System.Drawing.Size(45, 18)
        Me.AnswerLabel3.TabIndex = 1080
        Me.AnswerLabel3.Text = "クリア"
        Me.AnswerLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.AnswerLabel3.Visible = False
        '
        'AnswerLabel2
        '
        Me.AnswerLabel2.BackColor = System.Drawing.Color.Red
        Me.AnswerLabel2.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel2.ForeColor = System.Drawing.Color.White
        Me.AnswerLabel2.Location = New System.Drawing.Point(712, 230)
        Me.AnswerLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel2.Name = "GcLC2"
        Me.AnswerLabel2.Size = New System.Drawing.Size(45, 18)
        Me.AnswerLabel2.TabIndex = 1079
        Me.AnswerLabel2.Text = "クリア"
        Me.AnswerLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.AnswerLabel2.Visible = False
        '
        'AnswerLabel1
        '
        Me.AnswerLabel1.BackColor = System.Drawing.Color.Red
        Me.AnswerLabel1.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel1.ForeColor = System.Drawing.Color.White
        Me.AnswerLabel1.Location = New System.Drawing.Point(712, 185)
        Me.AnswerLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel1.Name = "GcLC1"
        Me.AnswerLabel1.Size = New System.Drawing.Size(45, 18)
        Me.AnswerLabel1.TabIndex = 1078
        Me.AnswerLabel1.Text = "クリア"
        Me.AnswerLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.AnswerLabel1.Visible = False
        '
        'MultiplierLabel3
        '
        Me.MultiplierLabel3.BackColor = System.Drawing.Color.White
        Me.MultiplierLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MultiplierLabel3.Location = New System.Drawing.Point(688, 311)
        Me.MultiplierLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.MultiplierLabel3.Name = "GcLM3"
        Me.MultiplierLabel3.Size = New System.Drawing.Size(84, 15)
        Me.MultiplierLabel3.TabIndex = 1077
        Me.MultiplierLabel3.Text = "さいこうタイム"
        Me.MultiplierLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MultiplierLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLline4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLline3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLline2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OutputPicture3
        '
        Me.OutputPicture3.Image = My.Resources.Resources.王冠小_銅
        Me.OutputPicture3.Location = New System.Drawing.Point(680, 268)
        Me.OutputPicture3.Name = "PicOu3"
        Me.OutputPicture3.Size = New System.Drawing.Size(30, 30)
        Me.OutputPicture3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OutputPicture3.TabIndex = 1072
        Me.OutputPicture3.TabStop = False
        '
        'OutputPicture2
        '
        Me.OutputPicture2.Image = My.Resources.Resources.王冠小_銀
        Me.OutputPicture2.Location = New System.Drawing.Point(680, 223)
        Me.OutputPicture2.Name = "PicOu2"
        Me.OutputPicture2.Size = New System.Drawing.Size(30, 30)
        Me.OutputPicture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OutputPicture2.TabIndex = 1071
        Me.OutputPicture2.TabStop = False
        '
        'OutputPicture1
        '
        Me.OutputPicture1.Image = My.Resources.Resources.王冠小_金
        Me.OutputPicture1.Location = New System.Drawing.Point(680, 178)
        Me.OutputPicture1.Name = "PicOu1"
        Me.OutputPicture1.Size = New System.Drawing.Size(30, 30)
        Me.OutputPicture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OutputPicture1.TabIndex = 1070
        Me.OutputPicture1.TabStop = False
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
        Me.GcLBTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLBTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLTime3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLTime3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLTime2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLTime2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MultiplierLabel2
        '
        Me.MultiplierLabel2.BackColor = System.Drawing.Color.White
        Me.MultiplierLabel2.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MultiplierLabel2.Location = New System.Drawing.Point(674, 151)
        Me.MultiplierLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.MultiplierLabel2.Name = "GcLM2"
        Me.MultiplierLabel2.Size = New System.Drawing.Size(189, 20)
        Me.MultiplierLabel2.TabIndex = 1065
        Me.MultiplierLabel2.Text = "かくとくをめざそう"
        Me.MultiplierLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MultiplierLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MultiplierLabel1
        '
        Me.MultiplierLabel1.BackColor = System.Drawing.Color.White
        Me.MultiplierLabel1.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MultiplierLabel1.Location = New System.Drawing.Point(674, 132)
        Me.MultiplierLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.MultiplierLabel1.Name = "GcLM1"
        Me.MultiplierLabel1.Size = New System.Drawing.Size(189, 20)
        Me.MultiplierLabel1.TabIndex = 1064
        Me.MultiplierLabel1.Text = "きんのおうかん"
        Me.MultiplierLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MultiplierLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.WinLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.WinLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel99
        '
        Me.ProblemLabel99.BackColor = System.Drawing.Color.White
        Me.ProblemLabel99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel99.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel99.Location = New System.Drawing.Point(585, 386)
        Me.ProblemLabel99.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel99.Name = "GcL99"
        Me.ProblemLabel99.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel99.TabIndex = 1041
        Me.ProblemLabel99.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel99.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel98
        '
        Me.ProblemLabel98.BackColor = System.Drawing.Color.White
        Me.ProblemLabel98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel98.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel98.Location = New System.Drawing.Point(556, 386)
        Me.ProblemLabel98.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel98.Name = "GcL98"
        Me.ProblemLabel98.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel98.TabIndex = 1040
        Me.ProblemLabel98.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel98.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel97
        '
        Me.ProblemLabel97.BackColor = System.Drawing.Color.White
        Me.ProblemLabel97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel97.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel97.Location = New System.Drawing.Point(527, 386)
        Me.ProblemLabel97.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel97.Name = "GcL97"
        Me.ProblemLabel97.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel97.TabIndex = 1039
        Me.ProblemLabel97.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel97.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel96
        '
        Me.ProblemLabel96.BackColor = System.Drawing.Color.White
        Me.ProblemLabel96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel96.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel96.Location = New System.Drawing.Point(498, 386)
        Me.ProblemLabel96.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel96.Name = "GcL96"
        Me.ProblemLabel96.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel96.TabIndex = 1038
        Me.ProblemLabel96.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel96.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel95
        '
        Me.ProblemLabel95.BackColor = System.Drawing.Color.White
        Me.ProblemLabel95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel95.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel95.Location = New System.Drawing.Point(469, 386)
        Me.ProblemLabel95.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel95.Name = "GcL95"
        Me.ProblemLabel95.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel95.TabIndex = 1037
        Me.ProblemLabel95.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel95.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel94
        '
        Me.ProblemLabel94.BackColor = System.Drawing.Color.White
        Me.ProblemLabel94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel94.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel94.Location = New System.Drawing.Point(440, 386)
        Me.ProblemLabel94.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel94.Name = "GcL94"
        Me.ProblemLabel94.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel94.TabIndex = 1036
        Me.ProblemLabel94.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel94.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel93
        '
        Me.ProblemLabel93.BackColor = System.Drawing.Color.White
        Me.ProblemLabel93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel93.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel93.Location = New System.Drawing.Point(411, 386)
        Me.ProblemLabel93.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel93.Name = "GcL93"
        Me.ProblemLabel93.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel93.TabIndex = 1035
        Me.ProblemLabel93.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel93.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel92
        '
        Me.ProblemLabel92.BackColor = System.Drawing.Color.White
        Me.ProblemLabel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel92.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel92.Location = New System.Drawing.Point(382, 386)
        Me.ProblemLabel92.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel92.Name = "GcL92"
        Me.ProblemLabel92.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel92.TabIndex = 1034
        Me.ProblemLabel92.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel92.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel91
        '
        Me.ProblemLabel91.BackColor = System.Drawing.Color.White
        Me.ProblemLabel91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel91.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel91.Location = New System.Drawing.Point(353, 386)
        Me.ProblemLabel91.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel91.Name = "GcL91"
        Me.ProblemLabel91.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel91.TabIndex = 1033
        Me.ProblemLabel91.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel91.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'LeftLabel9
        '
        Me.LeftLabel9.BackColor = System.Drawing.Color.White
        Me.LeftLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftLabel9.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LeftLabel9.Location = New System.Drawing.Point(324, 386)
        Me.LeftLabel9.Margin = New System.Windows.Forms.Padding(0)
        Me.LeftLabel9.Name = "GcLL9"
        Me.LeftLabel9.Size = New System.Drawing.Size(30, 30)
        Me.LeftLabel9.TabIndex = 1032
        Me.LeftLabel9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LeftLabel9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel89
        '
        Me.ProblemLabel89.BackColor = System.Drawing.Color.White
        Me.ProblemLabel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel89.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel89.Location = New System.Drawing.Point(585, 357)
        Me.ProblemLabel89.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel89.Name = "GcL89"
        Me.ProblemLabel89.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel89.TabIndex = 1031
        Me.ProblemLabel89.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel89.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel88
        '
        Me.ProblemLabel88.BackColor = System.Drawing.Color.White
        Me.ProblemLabel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel88.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel88.Location = New System.Drawing.Point(556, 357)
        Me.ProblemLabel88.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel88.Name = "GcL88"
        Me.ProblemLabel88.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel88.TabIndex = 1030
        Me.ProblemLabel88.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel88.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel87
        '
        Me.ProblemLabel87.BackColor = System.Drawing.Color.White
        Me.ProblemLabel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel87.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel87.Location = New System.Drawing.Point(527, 357)
        Me.ProblemLabel87.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel87.Name = "GcL87"
        Me.ProblemLabel87.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel87.TabIndex = 1029
        Me.ProblemLabel87.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel87.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel86
        '
        Me.ProblemLabel86.BackColor = System.Drawing.Color.White
        Me.ProblemLabel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel86.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel86.Location = New System.Drawing.Point(498, 357)
        Me.ProblemLabel86.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel86.Name = "GcL86"
        Me.ProblemLabel86.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel86.TabIndex = 1028
        Me.ProblemLabel86.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel86.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel85
        '
        Me.ProblemLabel85.BackColor = System.Drawing.Color.White
        Me.ProblemLabel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel85.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel85.Location = New System.Drawing.Point(469, 357)
        Me.ProblemLabel85.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel85.Name = "GcL85"
        Me.ProblemLabel85.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel85.TabIndex = 1027
        Me.ProblemLabel85.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel85.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel84
        '
        Me.ProblemLabel84.BackColor = System.Drawing.Color.White
        Me.ProblemLabel84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel84.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel84.Location = New System.Drawing.Point(440, 357)
        Me.ProblemLabel84.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel84.Name = "GcL84"
        Me.ProblemLabel84.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel84.TabIndex = 1026
        Me.ProblemLabel84.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel84.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ProblemLabel83
        '
        Me.ProblemLabel83.BackColor = System.Drawing.Color.White
        Me.ProblemLabel83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProblemLabel83.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ProblemLabel83.Location = New System.Drawing.Point(411, 357)
        Me.ProblemLabel83.Margin = New System.Windows.Forms.Padding(0)
        Me.ProblemLabel83.Name = "GcL83"
        Me.ProblemLabel83.Size = New System.Drawing.Size(30, 30)
        Me.ProblemLabel83.TabIndex = 1025
        Me.ProblemLabel83.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ProblemLabel83.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel82
        '
        Me.SlotLabel82.BackColor = System.Drawing.Color.White
        Me.SlotLabel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel82.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel82.Location = New System.Drawing.Point(382, 357)
        Me.SlotLabel82.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel82.Name = "GcL82"
        Me.SlotLabel82.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel82.TabIndex = 1024
        Me.SlotLabel82.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel82.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel81
        '
        Me.SlotLabel81.BackColor = System.Drawing.Color.White
        Me.SlotLabel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel81.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel81.Location = New System.Drawing.Point(353, 357)
        Me.SlotLabel81.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel81.Name = "GcL81"
        Me.SlotLabel81.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel81.TabIndex = 1023
        Me.SlotLabel81.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel81.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabelL8
        '
        Me.SlotLabelL8.BackColor = System.Drawing.Color.White
        Me.SlotLabelL8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabelL8.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabelL8.Location = New System.Drawing.Point(324, 357)
        Me.SlotLabelL8.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabelL8.Name = "GcLL8"
        Me.SlotLabelL8.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabelL8.TabIndex = 1022
        Me.SlotLabelL8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabelL8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel79
        '
        Me.SlotLabel79.BackColor = System.Drawing.Color.White
        Me.SlotLabel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel79.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel79.Location = New System.Drawing.Point(585, 328)
        Me.SlotLabel79.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel79.Name = "GcL79"
        Me.SlotLabel79.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel79.TabIndex = 1021
        Me.SlotLabel79.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel79.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel78
        '
        Me.SlotLabel78.BackColor = System.Drawing.Color.White
        Me.SlotLabel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel78.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel78.Location = New System.Drawing.Point(556, 328)
        Me.SlotLabel78.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel78.Name = "GcL78"
        Me.SlotLabel78.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel78.TabIndex = 1020
        Me.SlotLabel78.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel78.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel77
        '
        Me.SlotLabel77.BackColor = System.Drawing.Color.White
        Me.SlotLabel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel77.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel77.Location = New System.Drawing.Point(527, 328)
        Me.SlotLabel77.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel77.Name = "GcL77"
        Me.SlotLabel77.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel77.TabIndex = 1019
        Me.SlotLabel77.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel77.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel76
        '
        Me.SlotLabel76.BackColor = System.Drawing.Color.White
        Me.SlotLabel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel76.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel76.Location = New System.Drawing.Point(498, 328)
        Me.SlotLabel76.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel76.Name = "GcL76"
        Me.SlotLabel76.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel76.TabIndex = 1018
        Me.SlotLabel76.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel76.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel75
        '
        Me.SlotLabel75.BackColor = System.Drawing.Color.White
        Me.SlotLabel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel75.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel75.Location = New System.Drawing.Point(469, 328)
        Me.SlotLabel75.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel75.Name = "GcL75"
        Me.SlotLabel75.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel75.TabIndex = 1017
        Me.SlotLabel75.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel75.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel74
        '
        Me.SlotLabel74.BackColor = System.Drawing.Color.White
        Me.SlotLabel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel74.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel74.Location = New System.Drawing.Point(440, 328)
        Me.SlotLabel74.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel74.Name = "GcL74"
        Me.SlotLabel74.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel74.TabIndex = 1016
        Me.SlotLabel74.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel74.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel73
        '
        Me.SlotLabel73.BackColor = System.Drawing.Color.White
        Me.SlotLabel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel73.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel73.Location = New System.Drawing.Point(411, 328)
        Me.SlotLabel73.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel73.Name = "GcL73"
        Me.SlotLabel73.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel73.TabIndex = 1015
        Me.SlotLabel73.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel73.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel72
        '
        Me.SlotLabel72.BackColor = System.Drawing.Color.White
        Me.SlotLabel72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel72.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel72.Location = New System.Drawing.Point(382, 328)
        Me.SlotLabel72.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel72.Name = "GcL72"
        Me.SlotLabel72.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel72.TabIndex = 1014
        Me.SlotLabel72.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel72.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel71
        '
        Me.SlotLabel71.BackColor = System.Drawing.Color.White
        Me.SlotLabel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel71.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel71.Location = New System.Drawing.Point(353, 328)
        Me.SlotLabel71.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel71.Name = "GcL71"
        Me.SlotLabel71.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel71.TabIndex = 1013
        Me.SlotLabel71.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel71.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabelL7
        '
        Me.SlotLabelL7.BackColor = System.Drawing.Color.White
        Me.SlotLabelL7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabelL7.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabelL7.Location = New System.Drawing.Point(324, 328)
        Me.SlotLabelL7.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabelL7.Name = "GcLL7"
        Me.SlotLabelL7.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabelL7.TabIndex = 1012
        Me.SlotLabelL7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabelL7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel69
        '
        Me.SlotLabel69.BackColor = System.Drawing.Color.White
        Me.SlotLabel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel69.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel69.Location = New System.Drawing.Point(585, 299)
        Me.SlotLabel69.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel69.Name = "GcL69"
        Me.SlotLabel69.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel69.TabIndex = 1011
        Me.SlotLabel69.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel69.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel68
        '
        Me.SlotLabel68.BackColor = System.Drawing.Color.White
        Me.SlotLabel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel68.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel68.Location = New System.Drawing.Point(556, 299)
        Me.SlotLabel68.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel68.Name = "GcL68"
        Me.SlotLabel68.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel68.TabIndex = 1010
        Me.SlotLabel68.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel68.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel67
        '
        Me.SlotLabel67.BackColor = System.Drawing.Color.White
        Me.SlotLabel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel67.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel67.Location = New System.Drawing.Point(527, 299)
        Me.SlotLabel67.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel67.Name = "GcL67"
        Me.SlotLabel67.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel67.TabIndex = 1009
        Me.SlotLabel67.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel67.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel66
        '
        Me.SlotLabel66.BackColor = System.Drawing.Color.White
        Me.SlotLabel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel66.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel66.Location = New System.Drawing.Point(498, 299)
        Me.SlotLabel66.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel66.Name = "GcL66"
        Me.SlotLabel66.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel66.TabIndex = 1008
        Me.SlotLabel66.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel66.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel65
        '
        Me.SlotLabel65.BackColor = System.Drawing.Color.White
        Me.SlotLabel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel65.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel65.Location = New System.Drawing.Point(469, 299)
        Me.SlotLabel65.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel65.Name = "GcL65"
        Me.SlotLabel65.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel65.TabIndex = 1007
        Me.SlotLabel65.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel65.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel64
        '
        Me.SlotLabel64.BackColor = System.Drawing.Color.White
        Me.SlotLabel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel64.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel64.Location = New System.Drawing.Point(440, 299)
        Me.SlotLabel64.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel64.Name = "GcL64"
        Me.SlotLabel64.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel64.TabIndex = 1006
        Me.SlotLabel64.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel64.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel63
        '
        Me.SlotLabel63.BackColor = System.Drawing.Color.White
        Me.SlotLabel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel63.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel63.Location = New System.Drawing.Point(411, 299)
        Me.SlotLabel63.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel63.Name = "GcL63"
        Me.SlotLabel63.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel63.TabIndex = 1005
        Me.SlotLabel63.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel63.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel62
        '
        Me.SlotLabel62.BackColor = System.Drawing.Color.White
        Me.SlotLabel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel62.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel62.Location = New System.Drawing.Point(382, 299)
        Me.SlotLabel62.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel62.Name = "GcL62"
        Me.SlotLabel62.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel62.TabIndex = 1004
        Me.SlotLabel62.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel62.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel61
        '
        Me.SlotLabel61.BackColor = System.Drawing.Color.White
        Me.SlotLabel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel61.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel61.Location = New System.Drawing.Point(353, 299)
        Me.SlotLabel61.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel61.Name = "GcL61"
        Me.SlotLabel61.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel61.TabIndex = 1003
        Me.SlotLabel61.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel61.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabelL6
        '
        Me.SlotLabelL6.BackColor = System.Drawing.Color.White
        Me.SlotLabelL6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabelL6.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabelL6.Location = New System.Drawing.Point(324, 299)
        Me.SlotLabelL6.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabelL6.Name = "GcLL6"
        Me.SlotLabelL6.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabelL6.TabIndex = 1002
        Me.SlotLabelL6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabelL6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel59
        '
        Me.SlotLabel59.BackColor = System.Drawing.Color.White
        Me.SlotLabel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel59.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel59.Location = New System.Drawing.Point(585, 270)
        Me.SlotLabel59.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel59.Name = "GcL59"
        Me.SlotLabel59.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel59.TabIndex = 1001
        Me.SlotLabel59.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel59.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel58
        '
        Me.SlotLabel58.BackColor = System.Drawing.Color.White
        Me.SlotLabel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel58.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel58.Location = New System.Drawing.Point(556, 270)
        Me.SlotLabel58.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel58.Name = "GcL58"
        Me.SlotLabel58.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel58.TabIndex = 1000
        Me.SlotLabel58.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel58.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel57
        '
        Me.SlotLabel57.BackColor = System.Drawing.Color.White
        Me.SlotLabel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel57.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel57.Location = New System.Drawing.Point(527, 270)
        Me.SlotLabel57.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel57.Name = "GcL57"
        Me.SlotLabel57.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel57.TabIndex = 999
        Me.SlotLabel57.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel57.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel56
        '
        Me.SlotLabel56.BackColor = System.Drawing.Color.White
        Me.SlotLabel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel56.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel56.Location = New System.Drawing.Point(498, 270)
        Me.SlotLabel56.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel56.Name = "GcL56"
        Me.SlotLabel56.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel56.TabIndex = 998
        Me.SlotLabel56.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel56.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel55
        '
        Me.SlotLabel55.BackColor = System.Drawing.Color.White
        Me.SlotLabel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel55.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel55.Location = New System.Drawing.Point(469, 270)
        Me.SlotLabel55.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel55.Name = "GcL55"
        Me.SlotLabel55.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel55.TabIndex = 997
        Me.SlotLabel55.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel55.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel54
        '
        Me.SlotLabel54.BackColor = System.Drawing.Color.White
        Me.SlotLabel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel54.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel54.Location = New System.Drawing.Point(440, 270)
        Me.SlotLabel54.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel54.Name = "GcL54"
        Me.SlotLabel54.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel54.TabIndex = 996
        Me.SlotLabel54.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel54.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel53
        '
        Me.SlotLabel53.BackColor = System.Drawing.Color.White
        Me.SlotLabel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel53.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel53.Location = New System.Drawing.Point(411, 270)
        Me.SlotLabel53.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel53.Name = "GcL53"
        Me.SlotLabel53.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel53.TabIndex = 995
        Me.SlotLabel53.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel53.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel52
        '
        Me.SlotLabel52.BackColor = System.Drawing.Color.White
        Me.SlotLabel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel52.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel52.Location = New System.Drawing.Point(382, 270)
        Me.SlotLabel52.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel52.Name = "GcL52"
        Me.SlotLabel52.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel52.TabIndex = 994
        Me.SlotLabel52.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel52.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel51
        '
        Me.SlotLabel51.BackColor = System.Drawing.Color.White
        Me.SlotLabel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel51.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel51.Location = New System.Drawing.Point(353, 270)
        Me.SlotLabel51.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel51.Name = "GcL51"
        Me.SlotLabel51.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel51.TabIndex = 993
        Me.SlotLabel51.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel51.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabelL5
        '
        Me.SlotLabelL5.BackColor = System.Drawing.Color.White
        Me.SlotLabelL5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabelL5.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabelL5.Location = New System.Drawing.Point(324, 270)
        Me.SlotLabelL5.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabelL5.Name = "GcLL5"
        Me.SlotLabelL5.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabelL5.TabIndex = 992
        Me.SlotLabelL5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabelL5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel49
        '
        Me.SlotLabel49.BackColor = System.Drawing.Color.White
        Me.SlotLabel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel49.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel49.Location = New System.Drawing.Point(585, 241)
        Me.SlotLabel49.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel49.Name = "GcL49"
        Me.SlotLabel49.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel49.TabIndex = 991
        Me.SlotLabel49.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel49.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel48
        '
        Me.SlotLabel48.BackColor = System.Drawing.Color.White
        Me.SlotLabel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel48.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel48.Location = New System.Drawing.Point(556, 241)
        Me.SlotLabel48.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel48.Name = "GcL48"
        Me.SlotLabel48.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel48.TabIndex = 990
        Me.SlotLabel48.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel48.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel47
        '
        Me.SlotLabel47.BackColor = System.Drawing.Color.White
        Me.SlotLabel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel47.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel47.Location = New System.Drawing.Point(527, 241)
        Me.SlotLabel47.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel47.Name = "GcL47"
        Me.SlotLabel47.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel47.TabIndex = 989
        Me.SlotLabel47.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel47.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel46
        '
        Me.SlotLabel46.BackColor = System.Drawing.Color.White
        Me.SlotLabel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel46.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel46.Location = New System.Drawing.Point(498, 241)
        Me.SlotLabel46.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel46.Name = "GcL46"
        Me.SlotLabel46.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel46.TabIndex = 988
        Me.SlotLabel46.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel46.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel45
        '
        Me.SlotLabel45.BackColor = System.Drawing.Color.White
        Me.SlotLabel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel45.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel45.Location = New System.Drawing.Point(469, 241)
        Me.SlotLabel45.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel45.Name = "GcL45"
        Me.SlotLabel45.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel45.TabIndex = 987
        Me.SlotLabel45.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel45.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel44
        '
        Me.SlotLabel44.BackColor = System.Drawing.Color.White
        Me.SlotLabel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel44.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel44.Location = New System.Drawing.Point(440, 241)
        Me.SlotLabel44.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel44.Name = "GcL44"
        Me.SlotLabel44.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel44.TabIndex = 986
        Me.SlotLabel44.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel44.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel43
        '
        Me.SlotLabel43.BackColor = System.Drawing.Color.White
        Me.SlotLabel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel43.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel43.Location = New System.Drawing.Point(411, 241)
        Me.SlotLabel43.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel43.Name = "GcL43"
        Me.SlotLabel43.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel43.TabIndex = 985
        Me.SlotLabel43.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel43.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel42
        '
        Me.SlotLabel42.BackColor = System.Drawing.Color.White
        Me.SlotLabel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel42.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel42.Location = New System.Drawing.Point(382, 241)
        Me.SlotLabel42.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel42.Name = "GcL42"
        Me.SlotLabel42.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel42.TabIndex = 984
        Me.SlotLabel42.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel42.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel41
        '
        Me.SlotLabel41.BackColor = System.Drawing.Color.White
        Me.SlotLabel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel41.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel41.Location = New System.Drawing.Point(353, 241)
        Me.SlotLabel41.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel41.Name = "GcL41"
        Me.SlotLabel41.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel41.TabIndex = 983
        Me.SlotLabel41.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel41.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabelL4
        '
        Me.SlotLabelL4.BackColor = System.Drawing.Color.White
        Me.SlotLabelL4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabelL4.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabelL4.Location = New System.Drawing.Point(324, 241)
        Me.SlotLabelL4.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabelL4.Name = "GcLL4"
        Me.SlotLabelL4.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabelL4.TabIndex = 982
        Me.SlotLabelL4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabelL4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel39
        '
        Me.SlotLabel39.BackColor = System.Drawing.Color.White
        Me.SlotLabel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel39.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel39.Location = New System.Drawing.Point(585, 212)
        Me.SlotLabel39.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel39.Name = "GcL39"
        Me.SlotLabel39.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel39.TabIndex = 981
        Me.SlotLabel39.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel39.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel38
        '
        Me.SlotLabel38.BackColor = System.Drawing.Color.White
        Me.SlotLabel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel38.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel38.Location = New System.Drawing.Point(556, 212)
        Me.SlotLabel38.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel38.Name = "GcL38"
        Me.SlotLabel38.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel38.TabIndex = 980
        Me.SlotLabel38.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel38.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel37
        '
        Me.SlotLabel37.BackColor = System.Drawing.Color.White
        Me.SlotLabel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel37.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel37.Location = New System.Drawing.Point(527, 212)
        Me.SlotLabel37.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel37.Name = "GcL37"
        Me.SlotLabel37.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel37.TabIndex = 979
        Me.SlotLabel37.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel37.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel36
        '
        Me.SlotLabel36.BackColor = System.Drawing.Color.White
        Me.SlotLabel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel36.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel36.Location = New System.Drawing.Point(498, 212)
        Me.SlotLabel36.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel36.Name = "GcL36"
        Me.SlotLabel36.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel36.TabIndex = 978
        Me.SlotLabel36.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel36.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel35
        '
        Me.SlotLabel35.BackColor = System.Drawing.Color.White
        Me.SlotLabel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel35.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel35.Location = New System.Drawing.Point(469, 212)
        Me.SlotLabel35.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel35.Name = "GcL35"
        Me.SlotLabel35.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel35.TabIndex = 977
        Me.SlotLabel35.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel35.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel34
        '
        Me.SlotLabel34.BackColor = System.Drawing.Color.White
        Me.SlotLabel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel34.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel34.Location = New System.Drawing.Point(440, 212)
        Me.SlotLabel34.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel34.Name = "GcL34"
        Me.SlotLabel34.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel34.TabIndex = 976
        Me.SlotLabel34.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel34.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel33
        '
        Me.SlotLabel33.BackColor = System.Drawing.Color.White
        Me.SlotLabel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel33.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel33.Location = New System.Drawing.Point(411, 212)
        Me.SlotLabel33.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel33.Name = "GcL33"
        Me.SlotLabel33.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel33.TabIndex = 975
        Me.SlotLabel33.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel33.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel32
        '
        Me.SlotLabel32.BackColor = System.Drawing.Color.White
        Me.SlotLabel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel32.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel32.Location = New System.Drawing.Point(382, 212)
        Me.SlotLabel32.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel32.Name = "GcL32"
        Me.SlotLabel32.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel32.TabIndex = 974
        Me.SlotLabel32.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel32.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel31
        '
        Me.SlotLabel31.BackColor = System.Drawing.Color.White
        Me.SlotLabel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel31.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel31.Location = New System.Drawing.Point(353, 212)
        Me.SlotLabel31.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel31.Name = "GcL31"
        Me.SlotLabel31.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel31.TabIndex = 973
        Me.SlotLabel31.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel31.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabelL3
        '
        Me.SlotLabelL3.BackColor = System.Drawing.Color.White
        Me.SlotLabelL3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabelL3.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabelL3.Location = New System.Drawing.Point(324, 212)
        Me.SlotLabelL3.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabelL3.Name = "GcLL3"
        Me.SlotLabelL3.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabelL3.TabIndex = 972
        Me.SlotLabelL3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabelL3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel29
        '
        Me.SlotLabel29.BackColor = System.Drawing.Color.White
        Me.SlotLabel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel29.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel29.Location = New System.Drawing.Point(585, 183)
        Me.SlotLabel29.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel29.Name = "GcL29"
        Me.SlotLabel29.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel29.TabIndex = 971
        Me.SlotLabel29.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel29.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel28
        '
        Me.SlotLabel28.BackColor = System.Drawing.Color.White
        Me.SlotLabel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel28.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel28.Location = New System.Drawing.Point(556, 183)
        Me.SlotLabel28.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel28.Name = "GcL28"
        Me.SlotLabel28.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel28.TabIndex = 970
        Me.SlotLabel28.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel28.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel27
        '
        Me.SlotLabel27.BackColor = System.Drawing.Color.White
        Me.SlotLabel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel27.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel27.Location = New System.Drawing.Point(527, 183)
        Me.SlotLabel27.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel27.Name = "GcL27"
        Me.SlotLabel27.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel27.TabIndex = 969
        Me.SlotLabel27.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel27.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel26
        '
        Me.SlotLabel26.BackColor = System.Drawing.Color.White
        Me.SlotLabel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel26.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel26.Location = New System.Drawing.Point(498, 183)
        Me.SlotLabel26.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel26.Name = "GcL26"
        Me.SlotLabel26.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel26.TabIndex = 968
        Me.SlotLabel26.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel26.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel25
        '
        Me.SlotLabel25.BackColor = System.Drawing.Color.White
        Me.SlotLabel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel25.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel25.Location = New System.Drawing.Point(469, 183)
        Me.SlotLabel25.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel25.Name = "GcL25"
        Me.SlotLabel25.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel25.TabIndex = 967
        Me.SlotLabel25.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel25.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel24
        '
        Me.SlotLabel24.BackColor = System.Drawing.Color.White
        Me.SlotLabel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel24.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel24.Location = New System.Drawing.Point(440, 183)
        Me.SlotLabel24.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel24.Name = "GcL24"
        Me.SlotLabel24.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel24.TabIndex = 966
        Me.SlotLabel24.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel24.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel23
        '
        Me.SlotLabel23.BackColor = System.Drawing.Color.White
        Me.SlotLabel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel23.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel23.Location = New System.Drawing.Point(411, 183)
        Me.SlotLabel23.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel23.Name = "GcL23"
        Me.SlotLabel23.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel23.TabIndex = 965
        Me.SlotLabel23.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel23.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel22
        '
        Me.SlotLabel22.BackColor = System.Drawing.Color.White
        Me.SlotLabel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel22.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel22.Location = New System.Drawing.Point(382, 183)
        Me.SlotLabel22.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel22.Name = "GcL22"
        Me.SlotLabel22.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel22.TabIndex = 964
        Me.SlotLabel22.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel22.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel21
        '
        Me.SlotLabel21.BackColor = System.Drawing.Color.White
        Me.SlotLabel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel21.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel21.Location = New System.Drawing.Point(353, 183)
        Me.SlotLabel21.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel21.Name = "GcL21"
        Me.SlotLabel21.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel21.TabIndex = 963
        Me.SlotLabel21.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel21.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabelL2
        '
        Me.SlotLabelL2.BackColor = System.Drawing.Color.White
        Me.SlotLabelL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabelL2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabelL2.Location = New System.Drawing.Point(324, 183)
        Me.SlotLabelL2.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabelL2.Name = "GcLL2"
        Me.SlotLabelL2.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabelL2.TabIndex = 962
        Me.SlotLabelL2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabelL2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel19
        '
        Me.SlotLabel19.BackColor = System.Drawing.Color.White
        Me.SlotLabel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel19.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel19.Location = New System.Drawing.Point(585, 154)
        Me.SlotLabel19.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel19.Name = "GcL19"
        Me.SlotLabel19.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel19.TabIndex = 961
        Me.SlotLabel19.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel19.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel18
        '
        Me.SlotLabel18.BackColor = System.Drawing.Color.White
        Me.SlotLabel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel18.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel18.Location = New System.Drawing.Point(556, 154)
        Me.SlotLabel18.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel18.Name = "GcL18"
        Me.SlotLabel18.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel18.TabIndex = 960
        Me.SlotLabel18.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel18.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel17
        '
        Me.SlotLabel17.BackColor = System.Drawing.Color.White
        Me.SlotLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel17.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel17.Location = New System.Drawing.Point(527, 154)
        Me.SlotLabel17.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel17.Name = "GcL17"
        Me.SlotLabel17.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel17.TabIndex = 959
        Me.SlotLabel17.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel17.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel16
        '
        Me.SlotLabel16.BackColor = System.Drawing.Color.White
        Me.SlotLabel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel16.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel16.Location = New System.Drawing.Point(498, 154)
        Me.SlotLabel16.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel16.Name = "GcL16"
        Me.SlotLabel16.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel16.TabIndex = 958
        Me.SlotLabel16.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel16.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel15
        '
        Me.SlotLabel15.BackColor = System.Drawing.Color.White
        Me.SlotLabel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel15.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel15.Location = New System.Drawing.Point(469, 154)
        Me.SlotLabel15.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel15.Name = "GcL15"
        Me.SlotLabel15.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel15.TabIndex = 957
        Me.SlotLabel15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabelT9
        '
        Me.SlotLabelT9.BackColor = System.Drawing.Color.White
        Me.SlotLabelT9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabelT9.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabelT9.Location = New System.Drawing.Point(585, 125)
        Me.SlotLabelT9.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabelT9.Name = "GcLT9"
        Me.SlotLabelT9.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabelT9.TabIndex = 956
        Me.SlotLabelT9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabelT9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabelT8
        '
        Me.SlotLabelT8.BackColor = System.Drawing.Color.White
        Me.SlotLabelT8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabelT8.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabelT8.Location = New System.Drawing.Point(556, 125)
        Me.SlotLabelT8.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabelT8.Name = "GcLT8"
        Me.SlotLabelT8.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabelT8.TabIndex = 955
        Me.SlotLabelT8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabelT8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabelT7
        '
        Me.SlotLabelT7.BackColor = System.Drawing.Color.White
        Me.SlotLabelT7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabelT7.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabelT7.Location = New System.Drawing.Point(527, 125)
        Me.SlotLabelT7.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabelT7.Name = "GcLT7"
        Me.SlotLabelT7.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabelT7.TabIndex = 954
        Me.SlotLabelT7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabelT7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabelT6
        '
        Me.SlotLabelT6.BackColor = System.Drawing.Color.White
        Me.SlotLabelT6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabelT6.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabelT6.Location = New System.Drawing.Point(498, 125)
        Me.SlotLabelT6.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabelT6.Name = "GcLT6"
        Me.SlotLabelT6.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabelT6.TabIndex = 953
        Me.SlotLabelT6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabelT6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabelT5
        '
        Me.SlotLabelT5.BackColor = System.Drawing.Color.White
        Me.SlotLabelT5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabelT5.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabelT5.Location = New System.Drawing.Point(469, 125)
        Me.SlotLabelT5.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabelT5.Name = "GcLT5"
        Me.SlotLabelT5.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabelT5.TabIndex = 952
        Me.SlotLabelT5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabelT5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcButtonAgainB.Location = New System.Drawing.Point(669, 383)
        Me.GcButtonAgainB.Name = "GcButtonAgainB"
        Me.GcButtonAgainB.NormalImage = CType(resources.GetObject("GcButtonAgainB.NormalImage"), System.Drawing.Image)
        Me.GcButtonAgainB.PressedImage = CType(resources.GetObject("GcButtonAgainB.PressedImage"), System.Drawing.Image)
        Me.GcButtonAgainB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonAgainB.TabIndex = 951
        Me.GcButtonAgainB.TabStop = False
        Me.GcButtonAgainB.Text = "はじめる"
        Me.GcButtonAgainB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainB.UseVisualStyleBackColor = True
        Me.GcButtonAgainB.Visible = False
        '
        'GcLabel15
        '
        Me.GcLabel15.BackColor = System.Drawing.Color.White
        Me.GcLabel15.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel15.Location = New System.Drawing.Point(299, 101)
        Me.GcLabel15.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel15.Name = "GcLabel15"
        Me.GcLabel15.Size = New System.Drawing.Size(347, 20)
        Me.GcLabel15.TabIndex = 950
        Me.GcLabel15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SlotLabel14
        '
        Me.SlotLabel14.BackColor = System.Drawing.Color.White
        Me.SlotLabel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotLabel14.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SlotLabel14.Location = New System.Drawing.Point(440, 154)
        Me.SlotLabel14.Margin = New System.Windows.Forms.Padding(0)
        Me.SlotLabel14.Name = "GcL14"
        Me.SlotLabel14.Size = New System.Drawing.Size(30, 30)
        Me.SlotLabel14.TabIndex = 947
        Me.SlotLabel14.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SlotLabel14.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.AnswerLabel13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerLabel13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.AnswerLabel12.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerLabel12.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.AnswerLabel11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerLabel11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'LeftOperandLabel1
        '
        Me.LeftOperandLabel1.BackColor = System.Drawing.Color.White
        Me.LeftOperandLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftOperandLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LeftOperandLabel1.Location = New System.Drawing.Point(324, 154)
        Me.LeftOperandLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.LeftOperandLabel1.Name = "GcLL1"
        Me.LeftOperandLabel1.Size = New System.Drawing.Size(30, 30)
        Me.LeftOperandLabel1.TabIndex = 943
        Me.LeftOperandLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LeftOperandLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TopOperandLabel4
        '
        Me.TopOperandLabel4.BackColor = System.Drawing.Color.White
        Me.TopOperandLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopOperandLabel4.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TopOperandLabel4.Location = New System.Drawing.Point(440, 125)
        Me.TopOperandLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TopOperandLabel4.Name = "GcLT4"
        Me.TopOperandLabel4.Size = New System.Drawing.Size(30, 30)
        Me.TopOperandLabel4.TabIndex = 942
        Me.TopOperandLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TopOperandLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TopOperandLabel3
        '
        Me.TopOperandLabel3.BackColor = System.Drawing.Color.White
        Me.TopOperandLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopOperandLabel3.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TopOperandLabel3.Location = New System.Drawing.Point(411, 125)
        Me.TopOperandLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TopOperandLabel3.Name = "GcLT3"
        Me.TopOperandLabel3.Size = New System.Drawing.Size(30, 30)
        Me.TopOperandLabel3.TabIndex = 941
        Me.TopOperandLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TopOperandLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TopOperandLabel2
        '
        Me.TopOperandLabel2.BackColor = System.Drawing.Color.White
        Me.TopOperandLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopOperandLabel2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TopOperandLabel2.Location = New System.Drawing.Point(382, 125)
        Me.TopOperandLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TopOperandLabel2.Name = "GcLT2"
        Me.TopOperandLabel2.Size = New System.Drawing.Size(30, 30)
        Me.TopOperandLabel2.TabIndex = 940
        Me.TopOperandLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TopOperandLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TopOperandLabel1
        '
        Me.TopOperandLabel1.BackColor = System.Drawing.Color.White
        Me.TopOperandLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopOperandLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TopOperandLabel1.Location = New System.Drawing.Point(353, 125)
        Me.TopOperandLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TopOperandLabel1.Name = "GcLT1"
        Me.TopOperandLabel1.Size = New System.Drawing.Size(30, 30)
        Me.TopOperandLabel1.TabIndex = 939
        Me.TopOperandLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TopOperandLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLabel1.Text = "×"
        Me.GcLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.Lname.Text = "九九ます計算"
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
        'f九九ます計算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcButtonPlayback)
        Me.Controls.Add(Me.GcButtonRecord)
        Me.Controls.Add(Me.MessageLabel)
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
        Me.Controls.Add(Me.AnswerLabel3)
        Me.Controls.Add(Me.AnswerLabel2)
        Me.Controls.Add(Me.AnswerLabel1)
        Me.Controls.Add(Me.MultiplierLabel3)
        Me.Controls.Add(Me.GcLline4)
        Me.Controls.Add(Me.GcLline3)
        Me.Controls.Add(Me.GcLline2)
        Me.Controls.Add(Me.GcLline1)
        Me.Controls.Add(Me.OutputPicture3)
        Me.Controls.Add(Me.OutputPicture2)
        Me.Controls.Add(Me.OutputPicture1)
        Me.Controls.Add(Me.GcLBTime)
        Me.Controls.Add(Me.GcLTime3)
        Me.Controls.Add(Me.GcLTime2)
        Me.Controls.Add(Me.GcLTime1)
        Me.Controls.Add(Me.MultiplierLabel2)
        Me.Controls.Add(Me.MultiplierLabel1)
        Me.Controls.Add(Me.WinLabel)
        Me.Controls.Add(Me.ProblemLabel99)
        Me.Controls.Add(Me.ProblemLabel98)
        Me.Controls.Add(Me.ProblemLabel97)
        Me.Controls.Add(Me.ProblemLabel96)
        Me.Controls.Add(Me.ProblemLabel95)
        Me.Controls.Add(Me.ProblemLabel94)
        Me.Controls.Add(Me.ProblemLabel93)
        Me.Controls.Add(Me.ProblemLabel92)
        Me.Controls.Add(Me.ProblemLabel91)
        Me.Controls.Add(Me.LeftLabel9)
        Me.Controls.Add(Me.ProblemLabel89)
        Me.Controls.Add(Me.ProblemLabel88)
        Me.Controls.Add(Me.ProblemLabel87)
        Me.Controls.Add(Me.ProblemLabel86)
        Me.Controls.Add(Me.ProblemLabel85)
        Me.Controls.Add(Me.ProblemLabel84)
        Me.Controls.Add(Me.ProblemLabel83)
        Me.Controls.Add(Me.SlotLabel82)
        Me.Controls.Add(Me.SlotLabel81)
        Me.Controls.Add(Me.SlotLabelL8)
        Me.Controls.Add(Me.SlotLabel79)
        Me.Controls.Add(Me.SlotLabel78)
        Me.Controls.Add(Me.SlotLabel77)
        Me.Controls.Add(Me.SlotLabel76)
        Me.Controls.Add(Me.SlotLabel75)
        Me.Controls.Add(Me.SlotLabel74)
        Me.Controls.Add(Me.SlotLabel73)
        Me.Controls.Add(Me.SlotLabel72)
        Me.Controls.Add(Me.SlotLabel71)
        Me.Controls.Add(Me.SlotLabelL7)
        Me.Controls.Add(Me.SlotLabel69)
        Me.Controls.Add(Me.SlotLabel68)
        Me.Controls.Add(Me.SlotLabel67)
        Me.Controls.Add(Me.SlotLabel66)
        Me.Controls.Add(Me.SlotLabel65)
        Me.Controls.Add(Me.SlotLabel64)
        Me.Controls.Add(Me.SlotLabel63)
        Me.Controls.Add(Me.SlotLabel62)
        Me.Controls.Add(Me.SlotLabel61)
        Me.Controls.Add(Me.SlotLabelL6)
        Me.Controls.Add(Me.SlotLabel59)
        Me.Controls.Add(Me.SlotLabel58)
        Me.Controls.Add(Me.SlotLabel57)
        Me.Controls.Add(Me.SlotLabel56)
        Me.Controls.Add(Me.SlotLabel55)
        Me.Controls.Add(Me.SlotLabel54)
        Me.Controls.Add(Me.SlotLabel53)
        Me.Controls.Add(Me.SlotLabel52)
        Me.Controls.Add(Me.SlotLabel51)
        Me.Controls.Add(Me.SlotLabelL5)
        Me.Controls.Add(Me.SlotLabel49)
        Me.Controls.Add(Me.SlotLabel48)
        Me.Controls.Add(Me.SlotLabel47)
        Me.Controls.Add(Me.SlotLabel46)
        Me.Controls.Add(Me.SlotLabel45)
        Me.Controls.Add(Me.SlotLabel44)
        Me.Controls.Add(Me.SlotLabel43)
        Me.Controls.Add(Me.SlotLabel42)
        Me.Controls.Add(Me.SlotLabel41)
        Me.Controls.Add(Me.SlotLabelL4)
        Me.Controls.Add(Me.SlotLabel39)
        Me.Controls.Add(Me.SlotLabel38)
        Me.Controls.Add(Me.SlotLabel37)
        Me.Controls.Add(Me.SlotLabel36)
        Me.Controls.Add(Me.SlotLabel35)
        Me.Controls.Add(Me.SlotLabel34)
        Me.Controls.Add(Me.SlotLabel33)
        Me.Controls.Add(Me.SlotLabel32)
        Me.Controls.Add(Me.SlotLabel31)
        Me.Controls.Add(Me.SlotLabelL3)
        Me.Controls.Add(Me.SlotLabel29)
        Me.Controls.Add(Me.SlotLabel28)
        Me.Controls.Add(Me.SlotLabel27)
        Me.Controls.Add(Me.SlotLabel26)
        Me.Controls.Add(Me.SlotLabel25)
        Me.Controls.Add(Me.SlotLabel24)
        Me.Controls.Add(Me.SlotLabel23)
        Me.Controls.Add(Me.SlotLabel22)
        Me.Controls.Add(Me.SlotLabel21)
        Me.Controls.Add(Me.SlotLabelL2)
        Me.Controls.Add(Me.SlotLabel19)
        Me.Controls.Add(Me.SlotLabel18)
        Me.Controls.Add(Me.SlotLabel17)
        Me.Controls.Add(Me.SlotLabel16)
        Me.Controls.Add(Me.SlotLabel15)
        Me.Controls.Add(Me.SlotLabelT9)
        Me.Controls.Add(Me.SlotLabelT8)
        Me.Controls.Add(Me.SlotLabelT7)
        Me.Controls.Add(Me.SlotLabelT6)
        Me.Controls.Add(Me.SlotLabelT5)
        Me.Controls.Add(Me.GcLabel15)
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.SlotLabel14)
        Me.Controls.Add(Me.AnswerLabel13)
        Me.Controls.Add(Me.AnswerLabel12)
        Me.Controls.Add(Me.AnswerLabel11)
        Me.Controls.Add(Me.LeftOperandLabel1)
        Me.Controls.Add(Me.TopOperandLabel4)
        Me.Controls.Add(Me.TopOperandLabel3)
        Me.Controls.Add(Me.TopOperandLabel2)
        Me.Controls.Add(Me.TopOperandLabel1)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.NumberInput)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f九九ます計算"
        Me.Text = "f九九ます計算"
        CType(Me.NumberInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputPicture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputPicture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputPicture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
