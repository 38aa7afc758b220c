Partial Class f演習
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f演習))
        Me.GcLabelTitle = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelLv = New GrapeCity.Win.Buttons.GcLabel()
        Me.NumberInput = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.LabelMsg1 = New System.Windows.Forms.Label()
        Me.GcLabelBatu = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMaru = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMsg2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMsg1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelDebug = New GrapeCity.Win.Buttons.GcLabel()
        Me.CircleMarkPicture = New System.Windows.Forms.PictureBox()
        Me.GcButtonAgainL = New GrapeCity.Win.Buttons.GcShapeButton()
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
        Me.GcButtonDecide = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonneNext = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.PicCharacter = New System.Windows.Forms.PictureBox()
        Me.PicSorobanB = New System.Windows.Forms.PictureBox()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.GcButtonneAniNext = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LabelMsg2 = New System.Windows.Forms.Label()
        Me.LabelMsg3 = New System.Windows.Forms.Label()
        Me.LabelMsg4 = New System.Windows.Forms.Label()
        Me.PictureMon = New System.Windows.Forms.PictureBox()
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        CType(Me.NumberInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CircleMarkPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCharacter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSorobanB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureMon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcLabelTitle
        '
        Me.GcLabelTitle.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelTitle.Location = New System.Drawing.Point(0, 50)
        Me.GcLabelTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelTitle.Name = "GcLabelTitle"
        Me.GcLabelTitle.Size = New System.Drawing.Size(960, 40)
        Me.GcLabelTitle.TabIndex = 290
        Me.GcLabelTitle.Text = "a"
        Me.GcLabelTitle.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelTitle.TextVAlign = GrapeCity.Win.Common.TextVAlign.Top
        Me.GcLabelTitle.Visible = False
        '
        'GcLabelLv
        '
        Me.GcLabelLv.Font = New System.Drawing.Font("メイリオ", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelLv.Location = New System.Drawing.Point(82, 22)
        Me.GcLabelLv.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelLv.Name = "GcLabelLv"
        Me.GcLabelLv.Size = New System.Drawing.Size(190, 22)
        Me.GcLabelLv.TabIndex = 291
        Me.GcLabelLv.Text = "そろばんのきほん　れべる１1"
        Me.GcLabelLv.TextHAlign = GrapeCity.Win.Common.TextHAlign.Left
        Me.GcLabelLv.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        Me.GcLabelLv.Visible = False
        '
        'NumberInput
        '
        Me.NumberInput.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.NumberInput.Fields.IntegerPart.MinDigits = 1
        Me.NumberInput.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.NumberInput.HideSelection = False
        Me.NumberInput.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.NumberInput.Location = New System.Drawing.Point(260, 189)
        Me.NumberInput.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.NumberInput.Name = "NumberInput"
        Me.NumberInput.Padding = New System.Windows.Forms.Padding(1, 1, 10, 1)
        Me.NumberInput.ShowRecommendedValue = True
        Me.NumberInput.Size = New System.Drawing.Size(250, 45)
        Me.NumberInput.TabIndex = 336
        Me.NumberInput.Visible = False
        '
        'Timer
        '
        Me.Timer.Enabled = True
        Me.Timer.Interval = 1
        '
        'LabelMsg1
        '
        Me.LabelMsg1.BackColor = System.Drawing.Color.Transparent
        Me.LabelMsg1.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelMsg1.Location = New System.Drawing.Point(176, 139)
        Me.LabelMsg1.Name = "LabelMsg1"
        Me.LabelMsg1.Size = New System.Drawing.Size(550, 25)
        Me.LabelMsg1.TabIndex = 357
        '
        'GcLabelBatu
        '
        Me.GcLabelBatu.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelBatu.Location = New System.Drawing.Point(273, 197)
        Me.GcLabelBatu.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelBatu.Name = "GcLabelBatu"
        Me.GcLabelBatu.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelBatu.TabIndex = 359
        Me.GcLabelBatu.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelBatu.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabelMaru
        '
        Me.GcLabelMaru.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelMaru.Location = New System.Drawing.Point(273, 197)
        Me.GcLabelMaru.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMaru.Name = "GcLabelMaru"
        Me.GcLabelMaru.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelMaru.TabIndex = 360
        Me.GcLabelMaru.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMaru.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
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
        Me.GcLabelMsg2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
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
        Me.GcLabelMsg1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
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
        Me.GcLabelDebug.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabelDebug.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        Me.GcLabelDebug.Visible = False
        '
        'CircleMarkPicture
        '
        Me.CircleMarkPicture.Image = My.Resources.Resources.王冠大_金
        Me.CircleMarkPicture.Location = New System.Drawing.Point(418, 237)
        Me.CircleMarkPicture.Name = "CircleMarkPicture"
        Me.CircleMarkPicture.Size = New System.Drawing.Size(125, 125)
        Me.CircleMarkPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CircleMarkPicture.TabIndex = 361
        Me.CircleMarkPicture.TabStop = False
        Me.CircleMarkPicture.Visible = False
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
        Me.GcButtonAgainL.Location = New System.Drawing.Point(589, 445)
        Me.GcButtonAgainL.Name = "GcButtonAgainL"
        Me.GcButtonAgainL.NormalImage = CType(resources.GetObject("GcButtonAgainL.NormalImage"), System.Drawing.Image)
        Me.GcButtonAgainL.PressedImage = CType(resources.GetObject("GcButtonAgainL.PressedImage"), System.Drawing.Image)
        Me.GcButtonAgainL.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonAgainL.TabIndex = 358
        Me.GcButtonAgainL.TabStop = False
        Me.GcButtonAgainL.Text = "もういちどみる"
        Me.GcButtonAgainL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainL.UseVisualStyleBackColor = True
        Me.GcButtonAgainL.Visible = False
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
        Me.GcButtonCalculator.Location = New System.Drawing.Point(675, 191)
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
        Me.GcButtonCalculator9.Location = New System.Drawing.Point(813, 107)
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
        Me.GcButtonCalculator8.Location = New System.Drawing.Point(783, 107)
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
        Me.GcButtonCalculator7.Location = New System.Drawing.Point(753, 107)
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
        Me.GcButtonCalculator6.Location = New System.Drawing.Point(813, 137)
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
        Me.GcButtonCalculator5.Location = New System.Drawing.Point(783, 137)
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
        Me.GcButtonCalculator4.Location = New System.Drawing.Point(753, 137)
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
        Me.GcButtonCalculator3.Location = New System.Drawing.Point(813, 167)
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
        Me.GcButtonCalculator2.Location = New System.Drawing.Point(783, 167)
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
        Me.GcButtonCalculator1.Location = New System.Drawing.Point(753, 167)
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
        Me.GcButtonCalculatorPoint.Location = New System.Drawing.Point(813, 197)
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
        Me.GcButtonCalculator0.Location = New System.Drawing.Point(783, 197)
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
        Me.GcButtonCalculatorMminus.Location = New System.Drawing.Point(753, 197)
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
        Me.GcButtonCalculatorDel.Location = New System.Drawing.Point(723, 197)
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
        'GcButtonDecide
        '
        Me.GcButtonDecide.ActiveImage = CType(resources.GetObject("GcButtonDecide.ActiveImage"), System.Drawing.Image)
        Me.GcButtonDecide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonDecide.DisableImage = CType(resources.GetObject("GcButtonDecide.DisableImage"), System.Drawing.Image)
        Me.GcButtonDecide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonDecide.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonDecide.ForeColor = System.Drawing.Color.White
        Me.GcButtonDecide.HoverImage = CType(resources.GetObject("GcButtonDecide.HoverImage"), System.Drawing.Image)
        Me.GcButtonDecide.Location = New System.Drawing.Point(535, 191)
        Me.GcButtonDecide.Name = "GcButtonDecide"
        Me.GcButtonDecide.NormalImage = CType(resources.GetObject("GcButtonDecide.NormalImage"), System.Drawing.Image)
        Me.GcButtonDecide.PressedImage = CType(resources.GetObject("GcButtonDecide.PressedImage"), System.Drawing.Image)
        Me.GcButtonDecide.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonDecide.TabIndex = 337
        Me.GcButtonDecide.TabStop = False
        Me.GcButtonDecide.Text = "けってい"
        Me.GcButtonDecide.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonDecide.UseVisualStyleBackColor = True
        Me.GcButtonDecide.Visible = False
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
        Me.GcButtonneNext.TabIndex = 296
        Me.GcButtonneNext.TabStop = False
        Me.GcButtonneNext.Text = "つぎへ"
        Me.GcButtonneNext.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonneNext.UseVisualStyleBackColor = True
        Me.GcButtonneNext.Visible = False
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
        'PicCharacter
        '
        Me.PicCharacter.BackColor = System.Drawing.Color.Transparent
        Me.PicCharacter.Image = My.Resources.Resources.キャラクター1
        Me.PicCharacter.Location = New System.Drawing.Point(723, 141)
        Me.PicCharacter.Name = "PicCharacter"
        Me.PicCharacter.Size = New System.Drawing.Size(70, 95)
        Me.PicCharacter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCharacter.TabIndex = 293
        Me.PicCharacter.TabStop = False
        Me.PicCharacter.Visible = False
        '
        'PicSorobanB
        '
        Me.PicSorobanB.Image = CType(resources.GetObject("PicSorobanB.Image"), System.Drawing.Image)
        Me.PicSorobanB.Location = New System.Drawing.Point(82, 88)
        Me.PicSorobanB.Name = "PicSorobanB"
        Me.PicSorobanB.Size = New System.Drawing.Size(795, 405)
        Me.PicSorobanB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSorobanB.TabIndex = 338
        Me.PicSorobanB.TabStop = False
        Me.PicSorobanB.Visible = False
        '
        'GcButtonneAniNext
        '
        Me.GcButtonneAniNext.ActiveImage = CType(resources.GetObject("GcButtonneAniNext.ActiveImage"), System.Drawing.Image)
        Me.GcButtonneAniNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonneAniNext.DisableImage = CType(resources.GetObject("GcButtonneAniNext.DisableImage"), System.Drawing.Image)
        Me.GcButtonneAniNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonneAniNext.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonneAniNext.ForeColor = System.Drawing.Color.DimGray
        Me.GcButtonneAniNext.HoverImage = CType(resources.GetObject("GcButtonneAniNext.HoverImage"), System.Drawing.Image)
        Me.GcButtonneAniNext.Location = New System.Drawing.Point(720, 445)
        Me.GcButtonneAniNext.Name = "GcButtonneAniNext"
        Me.GcButtonneAniNext.NormalImage = CType(resources.GetObject("GcButtonneAniNext.NormalImage"), System.Drawing.Image)
        Me.GcButtonneAniNext.PressedImage = CType(resources.GetObject("GcButtonneAniNext.PressedImage"), System.Drawing.Image)
        Me.GcButtonneAniNext.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonneAniNext.TabIndex = 365
        Me.GcButtonneAniNext.TabStop = False
        Me.GcButtonneAniNext.Text = "つぎへ"
        Me.GcButtonneAniNext.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonneAniNext.UseVisualStyleBackColor = True
        Me.GcButtonneAniNext.Visible = False
        '
        'LabelMsg2
        '
        Me.LabelMsg2.BackColor = System.Drawing.Color.Transparent
        Me.LabelMsg2.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelMsg2.Location = New System.Drawing.Point(176, 165)
        Me.LabelMsg2.Name = "LabelMsg2"
        Me.LabelMsg2.Size = New System.Drawing.Size(550, 25)
        Me.LabelMsg2.TabIndex = 366
        '
        'LabelMsg3
        '
        Me.LabelMsg3.BackColor = System.Drawing.Color.Transparent
        Me.LabelMsg3.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelMsg3.Location = New System.Drawing.Point(176, 191)
        Me.LabelMsg3.Name = "LabelMsg3"
        Me.LabelMsg3.Size = New System.Drawing.Size(550, 25)
        Me.LabelMsg3.TabIndex = 367
        '
        'LabelMsg4
        '
        Me.LabelMsg4.BackColor = System.Drawing.Color.Transparent
        Me.LabelMsg4.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelMsg4.Location = New System.Drawing.Point(176, 217)
        Me.LabelMsg4.Name = "LabelMsg4"
        Me.LabelMsg4.Size = New System.Drawing.Size(550, 25)
        Me.LabelMsg4.TabIndex = 368
        '
        'PictureMon
        '
        Me.PictureMon.Image = CType(resources.GetObject("PictureMon.Image"), System.Drawing.Image)
        Me.PictureMon.Location = New System.Drawing.Point(748, 12)
        Me.PictureMon.Name = "PictureMon"
        Me.PictureMon.Size = New System.Drawing.Size(200, 399)
        Me.PictureMon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureMon.TabIndex = 369
        Me.PictureMon.TabStop = False
        Me.PictureMon.Visible = False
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
        Me.GcShapeHome.TabIndex = 370
        Me.GcShapeHome.TabStop = False
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = True
        '
        'f演習
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcShapeHome)
        Me.Controls.Add(Me.PictureMon)
        Me.Controls.Add(Me.CircleMarkPicture)
        Me.Controls.Add(Me.GcLabelMsg2)
        Me.Controls.Add(Me.GcLabelMsg1)
        Me.Controls.Add(Me.LabelMsg4)
        Me.Controls.Add(Me.LabelMsg3)
        Me.Controls.Add(Me.LabelMsg2)
        Me.Controls.Add(Me.GcButtonneAniNext)
        Me.Controls.Add(Me.GcLabelMaru)
        Me.Controls.Add(Me.GcLabelDebug)
        Me.Controls.Add(Me.GcLabelBatu)
        Me.Controls.Add(Me.GcButtonAgainL)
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
        Me.Controls.Add(Me.GcButtonDecide)
        Me.Controls.Add(Me.NumberInput)
        Me.Controls.Add(Me.GcButtonneNext)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.PicCharacter)
        Me.Controls.Add(Me.GcLabelLv)
        Me.Controls.Add(Me.LabelMsg1)
        Me.Controls.Add(Me.PicSorobanB)
        Me.Controls.Add(Me.GcLabelTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f演習"
        CType(Me.NumberInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CircleMarkPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCharacter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSorobanB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureMon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
