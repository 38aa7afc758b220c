Partial Class f演習問題1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f演習問題1))
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.GcLabelBatu = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMaru = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMsg2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMsg1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelDebug = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.NumberInput = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.GcLabelAnswer = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcNumAnswer = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcButtonModel = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonneNextQ = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonAgainL = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonGrade = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.PictureMon = New System.Windows.Forms.PictureBox()
        Me.GcButtonDecideB = New GrapeCity.Win.Buttons.GcShapeButton()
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
        Me.GcButtonCalculatorDel = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.PicSoroban = New System.Windows.Forms.PictureBox()
        Me._circlePicture = New System.Windows.Forms.PictureBox()
        Me.GcButtonneNext = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabelLv = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelTitle = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonRestart = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonPause = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeButton1 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.SOROTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.NumberInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumAnswer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSoroban, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._circlePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer
        '
        Me.Timer.Enabled = True
        Me.Timer.Interval = 1
        '
        'GcLabelBatu
        '
        Me.GcLabelBatu.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelBatu.Location = New System.Drawing.Point(492, 318)
        Me.GcLabelBatu.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelBatu.Name = "GcLabelBatu"
        Me.GcLabelBatu.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelBatu.TabIndex = 359
        Me.GcLabelBatu.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelBatu.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLabelMaru
        '
        Me.GcLabelMaru.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelMaru.Location = New System.Drawing.Point(492, 318)
        Me.GcLabelMaru.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMaru.Name = "GcLabelMaru"
        Me.GcLabelMaru.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelMaru.TabIndex = 360
        Me.GcLabelMaru.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMaru.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLabelMsg2
        '
        Me.GcLabelMsg2.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelMsg2.Location = New System.Drawing.Point(231, 185)
        Me.GcLabelMsg2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMsg2.Name = "GcLabelMsg2"
        Me.GcLabelMsg2.Size = New System.Drawing.Size(499, 40)
        Me.GcLabelMsg2.TabIndex = 363
        Me.GcLabelMsg2.Text = "きんのおうかんを　かくとく"
        Me.GcLabelMsg2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMsg2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelMsg2.Visible = False
        '
        'GcLabelMsg1
        '
        Me.GcLabelMsg1.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelMsg1.Location = New System.Drawing.Point(231, 149)
        Me.GcLabelMsg1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMsg1.Name = "GcLabelMsg1"
        Me.GcLabelMsg1.Size = New System.Drawing.Size(499, 40)
        Me.GcLabelMsg1.TabIndex = 362
        Me.GcLabelMsg1.Text = "レベル１をクリアしました"
        Me.GcLabelMsg1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMsg1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelMsg1.Visible = False
        '
        'GcLabelDebug
        '
        Me.GcLabelDebug.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelDebug.Location = New System.Drawing.Point(720, 496)
        Me.GcLabelDebug.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelDebug.Name = "GcLabelDebug"
        Me.GcLabelDebug.Size = New System.Drawing.Size(150, 40)
        Me.GcLabelDebug.TabIndex = 364
        Me.GcLabelDebug.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabelDebug.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelDebug.Visible = False
        '
        'GcLabel1
        '
        Me.GcLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(459, 258)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(297, 27)
        Me.GcLabel1.TabIndex = 365
        Me.GcLabel1.Text = "〇もんめ"
        Me.GcLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabel1.Visible = False
        '
        'GcLabel2
        '
        Me.GcLabel2.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(459, 285)
        Me.GcLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(297, 23)
        Me.GcLabel2.TabIndex = 366
        Me.GcLabel2.Text = "５もんせいかいするとメダルかくとく"
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabel2.Visible = False
        '
        'NumberInput
        '
        Me.NumberInput.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.NumberInput.Fields.IntegerPart.MinDigits = 1
        Me.NumberInput.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.NumberInput.HideSelection = False
        Me.NumberInput.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.NumberInput.Location = New System.Drawing.Point(479, 310)
        Me.NumberInput.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.NumberInput.Name = "GcNum"
        Me.NumberInput.Padding = New System.Windows.Forms.Padding(1, 1, 10, 1)
        Me.GcShortcut1.SetShortcuts(Me.NumberInput, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Control}, New Object() {Me.NumberInput, Me.NumberInput, Me.NumberInput, Me.NumberInput}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.NumberInput.ShowRecommendedValue = True
        Me.NumberInput.Size = New System.Drawing.Size(250, 45)
        Me.NumberInput.TabIndex = 336
        Me.NumberInput.Visible = False
        '
        'GcLabelAnswer
        '
        Me.GcLabelAnswer.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelAnswer.Location = New System.Drawing.Point(348, 257)
        Me.GcLabelAnswer.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelAnswer.Name = "GcLabelAnswer"
        Me.GcLabelAnswer.Size = New System.Drawing.Size(42, 19)
        Me.GcLabelAnswer.TabIndex = 375
        Me.GcLabelAnswer.Text = "こたえ"
        Me.GcLabelAnswer.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelAnswer.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelAnswer.Visible = False
        '
        'GcNumAnswer
        '
        Me.GcNumAnswer.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumAnswer.Fields.IntegerPart.MinDigits = 1
        Me.GcNumAnswer.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GcNumAnswer.HideSelection = False
        Me.GcNumAnswer.Location = New System.Drawing.Point(344, 249)
        Me.GcNumAnswer.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.GcNumAnswer.Name = "GcNumAnswer"
        Me.GcNumAnswer.Padding = New System.Windows.Forms.Padding(1, 1, 10, 1)
        Me.GcNumAnswer.ReadOnly = True
        Me.GcNumAnswer.ShowRecommendedValue = True
        Me.GcNumAnswer.Size = New System.Drawing.Size(250, 35)
        Me.GcNumAnswer.TabIndex = 374
        Me.GcNumAnswer.TabStop = False
        Me.GcNumAnswer.Visible = False
        '
        'GcButtonModel
        '
        Me.GcButtonModel.ActiveImage = CType(resources.GetObject("GcButtonModel.ActiveImage"), System.Drawing.Image)
        Me.GcButtonModel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonModel.DisableImage = CType(resources.GetObject("GcButtonModel.DisableImage"), System.Drawing.Image)
        Me.GcButtonModel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonModel.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonModel.ForeColor = System.Drawing.Color.White
        Me.GcButtonModel.HoverImage = CType(resources.GetObject("GcButtonModel.HoverImage"), System.Drawing.Image)
        Me.GcButtonModel.Location = New System.Drawing.Point(477, 365)
        Me.GcButtonModel.Name = "GcButtonModel"
        Me.GcButtonModel.NormalImage = CType(resources.GetObject("GcButtonModel.NormalImage"), System.Drawing.Image)
        Me.GcButtonModel.PressedImage = CType(resources.GetObject("GcButtonModel.PressedImage"), System.Drawing.Image)
        Me.GcButtonModel.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonModel.TabIndex = 371
        Me.GcButtonModel.TabStop = False
        Me.GcButtonModel.Text = "おてほん"
        Me.GcButtonModel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonModel.UseVisualStyleBackColor = True
        Me.GcButtonModel.Visible = False
        '
        'GcButtonneNextQ
        '
        Me.GcButtonneNextQ.ActiveImage = CType(resources.GetObject("GcButtonneNextQ.ActiveImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonneNextQ.DisableImage = CType(resources.GetObject("GcButtonneNextQ.DisableImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonneNextQ.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonneNextQ.ForeColor = System.Drawing.Color.White
        Me.GcButtonneNextQ.HoverImage = CType(resources.GetObject("GcButtonneNextQ.HoverImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.Location = New System.Drawing.Point(606, 365)
        Me.GcButtonneNextQ.Name = "GcButtonneNextQ"
        Me.GcButtonneNextQ.NormalImage = CType(resources.GetObject("GcButtonneNextQ.NormalImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.PressedImage = CType(resources.GetObject("GcButtonneNextQ.PressedImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonneNextQ.TabIndex = 372
        Me.GcButtonneNextQ.TabStop = False
        Me.GcButtonneNextQ.Text = "つぎのもんだい"
        Me.GcButtonneNextQ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonneNextQ.UseVisualStyleBackColor = True
        Me.GcButtonneNextQ.Visible = False
        '
        'GcButtonAgainL
        '
        Me.GcButtonAgainL.ActiveImage = CType(resources.GetObject("GcButtonAgainL.ActiveImage"), System.Drawing.Image)
        Me.GcButtonAgainL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonAgainL.DisableImage = CType(resources.GetObject("GcButtonAgainL.DisableImage"), System.Drawing.Image)
        Me.GcButtonAgainL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonAgainL.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonAgainL.ForeColor = System.Drawing.Color.White
        Me.GcButtonAgainL.HoverImage = CType(resources.GetObject("GcButtonAgainL.HoverImage"), System.Drawing.Image)
        Me.GcButtonAgainL.Location = New System.Drawing.Point(477, 365)
        Me.GcButtonAgainL.Name = "GcButtonAgainL"
        Me.GcButtonAgainL.NormalImage = CType(resources.GetObject("GcButtonAgainL.NormalImage"), System.Drawing.Image)
        Me.GcButtonAgainL.PressedImage = CType(resources.GetObject("GcButtonAgainL.PressedImage"), System.Drawing.Image)
        Me.GcButtonAgainL.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonAgainL.TabIndex = 370
        Me.GcButtonAgainL.TabStop = False
        Me.GcButtonAgainL.Text = "もういちどみる"
        Me.GcButtonAgainL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainL.UseVisualStyleBackColor = True
        Me.GcButtonAgainL.Visible = False
        '
        'GcButtonGrade
        '
        Me.GcButtonGrade.ActiveImage = CType(resources.GetObject("GcButtonGrade.ActiveImage"), System.Drawing.Image)
        Me.GcButtonGrade.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonGrade.DisableImage = CType(resources.GetObject("GcButtonGrade.DisableImage"), System.Drawing.Image)
        Me.GcButtonGrade.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonGrade.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonGrade.ForeColor = System.Drawing.Color.White
        Me.GcButtonGrade.HoverImage = CType(resources.GetObject("GcButtonGrade.HoverImage"), System.Drawing.Image)
        Me.GcButtonGrade.Location = New System.Drawing.Point(606, 365)
        Me.GcButtonGrade.Name = "GcButtonGrade"
        Me.GcButtonGrade.NormalImage = CType(resources.GetObject("GcButtonGrade.NormalImage"), System.Drawing.Image)
        Me.GcButtonGrade.PressedImage = CType(resources.GetObject("GcButtonGrade.PressedImage"), System.Drawing.Image)
        Me.GcButtonGrade.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonGrade.TabIndex = 369
        Me.GcButtonGrade.TabStop = False
        Me.GcButtonGrade.Text = "せいせきをみる"
        Me.GcButtonGrade.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonGrade.UseVisualStyleBackColor = True
        Me.GcButtonGrade.Visible = False
        '
        'PictureMon
        '
        Me.PictureMon.Image = CType(resources.GetObject("PictureMon.Image"), System.Drawing.Image)
        Me.PictureMon.Location = New System.Drawing.Point(244, 92)
        Me.PictureMon.Name = "PictureMon"
        Me.PictureMon.Size = New System.Drawing.Size(200, 399)
        Me.PictureMon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureMon.TabIndex = 368
        Me.PictureMon.TabStop = False
        '
        'GcButtonDecideB
        '
        Me.GcButtonDecideB.ActiveImage = CType(resources.GetObject("GcButtonDecideB.ActiveImage"), System.Drawing.Image)
        Me.GcButtonDecideB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonDecideB.DisableImage = CType(resources.GetObject("GcButtonDecideB.DisableImage"), System.Drawing.Image)
        Me.GcButtonDecideB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonDecideB.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonDecideB.ForeColor = System.Drawing.Color.White
        Me.GcButtonDecideB.HoverImage = CType(resources.GetObject("GcButtonDecideB.HoverImage"), System.Drawing.Image)
        Me.GcButtonDecideB.Location = New System.Drawing.Point(479, 365)
        Me.GcButtonDecideB.Name = "GcButtonDecideB"
        Me.GcButtonDecideB.NormalImage = CType(resources.GetObject("GcButtonDecideB.NormalImage"), System.Drawing.Image)
        Me.GcButtonDecideB.PressedImage = CType(resources.GetObject("GcButtonDecideB.PressedImage"), System.Drawing.Image)
        Me.GcButtonDecideB.Size = New System.Drawing.Size(250, 40)
        Me.GcButtonDecideB.TabIndex = 367
        Me.GcButtonDecideB.TabStop = False
        Me.GcButtonDecideB.Text = "けってい"
        Me.GcButtonDecideB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonDecideB.UseVisualStyleBackColor = True
        Me.GcButtonDecideB.Visible = False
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
        Me.GcButtonCalculator.Location = New System.Drawing.Point(745, 367)
        Me.GcButtonCalculator.Name = "GcButtonCalculator"
        Me.GcButtonCalculator.NormalImage = CType(resources.GetObject("GcButtonCalculator.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator.PressedImage = CType(resources.GetObject("GcButtonCalculator.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator.Size = New System.Drawing.Size(40, 43)
        Me.GcButtonCalculator.TabIndex = 353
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
        Me.GcButtonCalculator9.Location = New System.Drawing.Point(884, 283)
        Me.GcButtonCalculator9.Name = "GcButtonCalculator9"
        Me.GcButtonCalculator9.NormalImage = CType(resources.GetObject("GcButtonCalculator9.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.PressedImage = CType(resources.GetObject("GcButtonCalculator9.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator9.TabIndex = 352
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
        Me.GcButtonCalculator8.Location = New System.Drawing.Point(854, 283)
        Me.GcButtonCalculator8.Name = "GcButtonCalculator8"
        Me.GcButtonCalculator8.NormalImage = CType(resources.GetObject("GcButtonCalculator8.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.PressedImage = CType(resources.GetObject("GcButtonCalculator8.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator8.TabIndex = 351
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
        Me.GcButtonCalculator7.Location = New System.Drawing.Point(824, 283)
        Me.GcButtonCalculator7.Name = "GcButtonCalculator7"
        Me.GcButtonCalculator7.NormalImage = CType(resources.GetObject("GcButtonCalculator7.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.PressedImage = CType(resources.GetObject("GcButtonCalculator7.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator7.TabIndex = 350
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
        Me.GcButtonCalculator6.Location = New System.Drawing.Point(884, 313)
        Me.GcButtonCalculator6.Name = "GcButtonCalculator6"
        Me.GcButtonCalculator6.NormalImage = CType(resources.GetObject("GcButtonCalculator6.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.PressedImage = CType(resources.GetObject("GcButtonCalculator6.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator6.TabIndex = 349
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
        Me.GcButtonCalculator5.Location = New System.Drawing.Point(854, 313)
        Me.GcButtonCalculator5.Name = "GcButtonCalculator5"
        Me.GcButtonCalculator5.NormalImage = CType(resources.GetObject("GcButtonCalculator5.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.PressedImage = CType(resources.GetObject("GcButtonCalculator5.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator5.TabIndex = 348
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
        Me.GcButtonCalculator4.Location = New System.Drawing.Point(824, 313)
        Me.GcButtonCalculator4.Name = "GcButtonCalculator4"
        Me.GcButtonCalculator4.NormalImage = CType(resources.GetObject("GcButtonCalculator4.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.PressedImage = CType(resources.GetObject("GcButtonCalculator4.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator4.TabIndex = 347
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
        Me.GcButtonCalculator3.Location = New System.Drawing.Point(884, 343)
        Me.GcButtonCalculator3.Name = "GcButtonCalculator3"
        Me.GcButtonCalculator3.NormalImage = CType(resources.GetObject("GcButtonCalculator3.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.PressedImage = CType(resources.GetObject("GcButtonCalculator3.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator3.TabIndex = 346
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
        Me.GcButtonCalculator2.Location = New System.Drawing.Point(854, 343)
        Me.GcButtonCalculator2.Name = "GcButtonCalculator2"
        Me.GcButtonCalculator2.NormalImage = CType(resources.GetObject("GcButtonCalculator2.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.PressedImage = CType(resources.GetObject("GcButtonCalculator2.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator2.TabIndex = 345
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
        Me.GcButtonCalculator1.Location = New System.Drawing.Point(824, 343)
        Me.GcButtonCalculator1.Name = "GcButtonCalculator1"
        Me.GcButtonCalculator1.NormalImage = CType(resources.GetObject("GcButtonCalculator1.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.PressedImage = CType(resources.GetObject("GcButtonCalculator1.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator1.TabIndex = 344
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
        Me.GcButtonCalculatorPoint.Location = New System.Drawing.Point(884, 373)
        Me.GcButtonCalculatorPoint.Name = "GcButtonCalculatorPoint"
        Me.GcButtonCalculatorPoint.NormalImage = CType(resources.GetObject("GcButtonCalculatorPoint.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.PressedImage = CType(resources.GetObject("GcButtonCalculatorPoint.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorPoint.TabIndex = 343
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
        Me.GcButtonCalculator0.Location = New System.Drawing.Point(854, 373)
        Me.GcButtonCalculator0.Name = "GcButtonCalculator0"
        Me.GcButtonCalculator0.NormalImage = CType(resources.GetObject("GcButtonCalculator0.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.PressedImage = CType(resources.GetObject("GcButtonCalculator0.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator0.TabIndex = 342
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
        Me.GcButtonCalculatorMminus.Location = New System.Drawing.Point(824, 373)
        Me.GcButtonCalculatorMminus.Name = "GcButtonCalculatorMminus"
        Me.GcButtonCalculatorMminus.NormalImage = CType(resources.GetObject("GcButtonCalculatorMminus.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.PressedImage = CType(resources.GetObject("GcButtonCalculatorMminus.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorMminus.TabIndex = 341
        Me.GcButtonCalculatorMminus.TabStop = False
        Me.GcButtonCalculatorMminus.Text = "-"
        Me.GcButtonCalculatorMminus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorMminus.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorMminus.Visible = False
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
        Me.GcButtonCalculatorDel.Location = New System.Drawing.Point(794, 373)
        Me.GcButtonCalculatorDel.Name = "GcButtonCalculatorDel"
        Me.GcButtonCalculatorDel.NormalImage = CType(resources.GetObject("GcButtonCalculatorDel.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.PressedImage = CType(resources.GetObject("GcButtonCalculatorDel.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorDel.TabIndex = 340
        Me.GcButtonCalculatorDel.TabStop = False
        Me.GcButtonCalculatorDel.Text = "けす"
        Me.GcButtonCalculatorDel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorDel.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorDel.Visible = False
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
        Me.GcButtonEnd.Location = New System.Drawing.Point(720, 445)
        Me.GcButtonEnd.Name = "GcButtonEnd"
        Me.GcButtonEnd.NormalImage = CType(resources.GetObject("GcButtonEnd.NormalImage"), System.Drawing.Image)
        Me.GcButtonEnd.PressedImage = CType(resources.GetObject("GcButtonEnd.PressedImage"), System.Drawing.Image)
        Me.GcButtonEnd.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonEnd.TabIndex = 295
        Me.GcButtonEnd.TabStop = False
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = True
        Me.GcButtonEnd.Visible = False
        '
        'PicSoroban
        '
        Me.PicSoroban.InitialImage = Nothing
        Me.PicSoroban.Location = New System.Drawing.Point(344, 266)
        Me.PicSoroban.Name = "PicSoroban"
        Me.PicSoroban.Size = New System.Drawing.Size(576, 244)
        Me.PicSoroban.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSoroban.TabIndex = 373
        Me.PicSoroban.TabStop = False
        '
        '_circlePicture
        '
        Me._circlePicture.Image = My.Resources.Resources.王冠大_金
        Me._circlePicture.Location = New System.Drawing.Point(418, 237)
        Me._circlePicture.Name = "PicOu"
        Me._circlePicture.Size = New System.Drawing.Size(125, 125)
        Me._circlePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._circlePicture.TabIndex = 361
        Me._circlePicture.TabStop = False
        Me._circlePicture.Visible = False
        '
        'GcButtonneNext
        '
        Me.GcButtonneNext.ActiveImage = CType(resources.GetObject("GcButtonneNext.ActiveImage"), System.Drawing.Image)
        Me.GcButtonneNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonneNext.DisableImage = CType(resources.GetObject("GcButtonneNext.DisableImage"), System.Drawing.Image)
        Me.GcButtonneNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonneNext.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonneNext.ForeColor = System.Drawing.Color.White
        Me.GcButtonneNext.HoverImage = CType(resources.GetObject("GcButtonneNext.HoverImage"), System.Drawing.Image)
        Me.GcButtonneNext.Location = New System.Drawing.Point(720, 445)
        Me.GcButtonneNext.Name = "GcButtonneNext"
        Me.GcButtonneNext.NormalImage = CType(resources.GetObject("GcButtonneNext.NormalImage"), System.Drawing.Image)
        Me.GcButtonneNext.PressedImage = CType(resources.GetObject("GcButtonneNext.PressedImage"), System.Drawing.Image)
        Me.GcButtonneNext.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonneNext.TabIndex = 378
        Me.GcButtonneNext.TabStop = False
        Me.GcButtonneNext.Text = "つぎへ"
        Me.GcButtonneNext.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonneNext.UseVisualStyleBackColor = True
        Me.GcButtonneNext.Visible = False
        '
        'GcLabelLv
        '
        Me.GcLabelLv.Font = New System.Drawing.Font("メイリオ", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelLv.Location = New System.Drawing.Point(82, 22)
        Me.GcLabelLv.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelLv.Name = "GcLabelLv"
        Me.GcLabelLv.Size = New System.Drawing.Size(233, 22)
        Me.GcLabelLv.TabIndex = 380
        Me.GcLabelLv.Text = "そろばんのきほん　れべる１1"
        Me.GcLabelLv.TextHAlign = GrapeCity.Win.Common.TextHAlign.Near
        Me.GcLabelLv.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelLv.Visible = False
        '
        'GcLabelTitle
        '
        Me.GcLabelTitle.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelTitle.Location = New System.Drawing.Point(0, 50)
        Me.GcLabelTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelTitle.Name = "GcLabelTitle"
        Me.GcLabelTitle.Size = New System.Drawing.Size(960, 40)
        Me.GcLabelTitle.TabIndex = 379
        Me.GcLabelTitle.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelTitle.TextVAlign = GrapeCity.Win.Common.TextVAlign.Top
        Me.GcLabelTitle.Visible = False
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
        Me.GcShapeHome.TabIndex = 381
        Me.GcShapeHome.TabStop = False
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = True
        '
        'GcButtonRestart
        '
        Me.GcButtonRestart.ActiveImage = CType(resources.GetObject("GcButtonRestart.ActiveImage"), System.Drawing.Image)
        Me.GcButtonRestart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonRestart.DisableImage = CType(resources.GetObject("GcButtonRestart.DisableImage"), System.Drawing.Image)
        Me.GcButtonRestart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonRestart.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonRestart.ForeColor = System.Drawing.Color.White
        Me.GcButtonRestart.HoverImage = CType(resources.GetObject("GcButtonRestart.HoverImage"), System.Drawing.Image)
        Me.GcButtonRestart.Location = New System.Drawing.Point(477, 365)
        Me.GcButtonRestart.Name = "GcButtonRestart"
        Me.GcButtonRestart.NormalImage = CType(resources.GetObject("GcButtonRestart.NormalImage"), System.Drawing.Image)
        Me.GcButtonRestart.PressedImage = CType(resources.GetObject("GcButtonRestart.PressedImage"), System.Drawing.Image)
        Me.GcButtonRestart.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonRestart.TabIndex = 383
        Me.GcButtonRestart.TabStop = False
        Me.GcButtonRestart.Text = "つづける"
        Me.GcButtonRestart.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonRestart.UseVisualStyleBackColor = True
        Me.GcButtonRestart.Visible = False
        '
        'GcButtonPause
        '
        Me.GcButtonPause.ActiveImage = CType(resources.GetObject("GcButtonPause.ActiveImage"), System.Drawing.Image)
        Me.GcButtonPause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonPause.DisableImage = CType(resources.GetObject("GcButtonPause.DisableImage"), System.Drawing.Image)
        Me.GcButtonPause.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonPause.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonPause.ForeColor = System.Drawing.Color.White
        Me.GcButtonPause.HoverImage = CType(resources.GetObject("GcButtonPause.HoverImage"), System.Drawing.Image)
        Me.GcButtonPause.Location = New System.Drawing.Point(477, 365)
        Me.GcButtonPause.Name = "GcButtonPause"
        Me.GcButtonPause.NormalImage = CType(resources.GetObject("GcButtonPause.NormalImage"), System.Drawing.Image)
        Me.GcButtonPause.PressedImage = CType(resources.GetObject("GcButtonPause.PressedImage"), System.Drawing.Image)
        Me.GcButtonPause.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonPause.TabIndex = 382
        Me.GcButtonPause.TabStop = False
        Me.GcButtonPause.Text = "いちじていし"
        Me.GcButtonPause.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonPause.UseVisualStyleBackColor = True
        Me.GcButtonPause.Visible = False
        '
        'GcShapeButton1
        '
        Me.GcShapeButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton1.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton1.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton1.Location = New System.Drawing.Point(21, 470)
        Me.GcShapeButton1.Name = "GcShapeButton1"
        Me.GcShapeButton1.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton1.TabIndex = 384
        Me.GcShapeButton1.TabStop = False
        Me.GcShapeButton1.Text = "そろばんデータ作成"
        Me.GcShapeButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton1.UseVisualStyleBackColor = True
        Me.GcShapeButton1.Visible = False
        '
        'SOROTimer
        '
        Me.SOROTimer.Interval = 10
        '
        'f演習問題1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcShapeButton1)
        Me.Controls.Add(Me.GcButtonRestart)
        Me.Controls.Add(Me.GcButtonPause)
        Me.Controls.Add(Me.GcShapeHome)
        Me.Controls.Add(Me.GcLabelLv)
        Me.Controls.Add(Me.GcLabelTitle)
        Me.Controls.Add(Me._circlePicture)
        Me.Controls.Add(Me.GcButtonneNext)
        Me.Controls.Add(Me.GcLabelBatu)
        Me.Controls.Add(Me.GcLabelMaru)
        Me.Controls.Add(Me.GcLabelMsg2)
        Me.Controls.Add(Me.GcLabelMsg1)
        Me.Controls.Add(Me.NumberInput)
        Me.Controls.Add(Me.GcLabelAnswer)
        Me.Controls.Add(Me.GcNumAnswer)
        Me.Controls.Add(Me.GcButtonModel)
        Me.Controls.Add(Me.GcButtonneNextQ)
        Me.Controls.Add(Me.GcButtonAgainL)
        Me.Controls.Add(Me.GcButtonGrade)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.PictureMon)
        Me.Controls.Add(Me.GcButtonDecideB)
        Me.Controls.Add(Me.GcLabelDebug)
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
        Me.Controls.Add(Me.GcButtonCalculatorDel)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.PicSoroban)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f演習問題1"
        CType(Me.NumberInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumAnswer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSoroban, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._circlePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
