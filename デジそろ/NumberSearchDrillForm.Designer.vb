Partial Class NumberSearchDrillForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは　Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NumberSearchDrillForm))
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Medal3Label = New GrapeCity.Win.Buttons.GcLabel()
        Me.Medal2Label = New GrapeCity.Win.Buttons.GcLabel()
        Me.Medal1Label = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel15 = New GrapeCity.Win.Buttons.GcLabel()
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
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL14 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL12 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLL1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcLT5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL19 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL18 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL17 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL16 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL29 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL28 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL27 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL26 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL25 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL24 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL23 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL22 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL21 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLL2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL39 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL38 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel37 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel36 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel35 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel34 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel33 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel32 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel31 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SpareLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel49 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel48 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel47 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel46 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel45 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel44 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel43 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel42 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel41 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SpareLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel59 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel58 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel57 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel56 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel55 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel54 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel53 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel52 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel51 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SpareLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel69 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel68 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel67 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel66 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel65 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel64 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel63 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel62 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel61 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SpareLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel79 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel78 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel77 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel76 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel75 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel74 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel73 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel72 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel71 = New GrapeCity.Win.Buttons.GcLabel()
        Me.HintLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel89 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel88 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel87 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel86 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel85 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel84 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel83 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel82 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel81 = New GrapeCity.Win.Buttons.GcLabel()
        Me.HintLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel99 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel98 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel97 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel96 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel95 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel94 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel93 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel92 = New GrapeCity.Win.Buttons.GcLabel()
        Me.HintLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel91 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonDecide = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.MessageLabel = New GrapeCity.Win.Buttons.GcLabel()
        CType(Me.PicOu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.GcButtonAgainB.TabIndex = 460
        Me.GcButtonAgainB.TabStop = False
        Me.GcButtonAgainB.Text = "もういちど"
        Me.GcButtonAgainB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainB.UseVisualStyleBackColor = True
        Me.GcButtonAgainB.Visible = False
        '
        'Medal3Label
        '
        Me.Medal3Label.BackColor = System.Drawing.Color.Red
        Me.Medal3Label.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Medal3Label.ForeColor = System.Drawing.Color.White
        Me.Medal3Label.Location = New System.Drawing.Point(712, 275)
        Me.Medal3Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Medal3Label.Name = "Medal3Label"
        Me.Medal3Label.Size = New System.Drawing.Size(45, 18)
        Me.Medal3Label.TabIndex = 459
        Me.Medal3Label.Text = "クリア"
        Me.Medal3Label.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.Medal3Label.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.Medal3Label.Visible = False
        '
        'Medal2Label
        '
        Me.Medal2Label.BackColor = System.Drawing.Color.Red
        Me.Medal2Label.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Medal2Label.ForeColor = System.Drawing.Color.White
        Me.Medal2Label.Location = New System.Drawing.Point(712, 230)
        Me.Medal2Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Medal2Label.Name = "Medal2Label"
        Me.Medal2Label.Size = New System.Drawing.Size(45, 18)
        Me.Medal2Label.TabIndex = 458
        Me.Medal2Label.Text = "クリア"
        Me.Medal2Label.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.Medal2Label.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.Medal2Label.Visible = False
        '
        'Medal1Label
        '
        Me.Medal1Label.BackColor = System.Drawing.Color.Red
        Me.Medal1Label.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Medal1Label.ForeColor = System.Drawing.Color.White
        Me.Medal1Label.Location = New System.Drawing.Point(712, 185)
        Me.Medal1Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Medal1Label.Name = "Medal1Label"
        Me.Medal1Label.Size = New System.Drawing.Size(45, 18)
        Me.Medal1Label.TabIndex = 457
        Me.Medal1Label.Text = "クリア"
        Me.Medal1Label.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.Medal1Label.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.Medal1Label.Visible = False
        '
        'GcLabel15
        '
        Me.GcLabel15.BackColor = System.Drawing.Color.White
        Me.GcLabel15.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel15.Location = New System.Drawing.Point(299, 101)
        Me.GcLabel15.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel15.Name = "GcLabel15"
        Me.GcLabel15.Size = New System.Drawing.Size(347, 20)
        Me.GcLabel15.TabIndex = 456
        Me.GcLabel15.Text = "たして１０になるマスをクリック"
        Me.GcLabel15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabel15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLM3
        '
        Me.GcLM3.BackColor = System.Drawing.Color.White
        Me.GcLM3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM3.Location = New System.Drawing.Point(688, 311)
        Me.GcLM3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM3.Name = "GcLM3"
        Me.GcLM3.Size = New System.Drawing.Size(84, 15)
        Me.GcLM3.TabIndex = 455
        Me.GcLM3.Text = "さいこうタイム"
        Me.GcLM3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLM3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLline4.TabIndex = 454
        Me.GcLline4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLline3.TabIndex = 453
        Me.GcLline3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLline2.TabIndex = 452
        Me.GcLline2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLline1.TabIndex = 451
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'PicOu3
        '
        Me.PicOu3.Image = Global.デジそろ.My.Resources.Resources.王冠小_銅
        Me.PicOu3.Location = New System.Drawing.Point(680, 268)
        Me.PicOu3.Name = "PicOu3"
        Me.PicOu3.Size = New System.Drawing.Size(30, 30)
        Me.PicOu3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu3.TabIndex = 450
        Me.PicOu3.TabStop = False
        '
        'PicOu2
        '
        Me.PicOu2.Image = Global.デジそろ.My.Resources.Resources.王冠小_銀
        Me.PicOu2.Location = New System.Drawing.Point(680, 223)
        Me.PicOu2.Name = "PicOu2"
        Me.PicOu2.Size = New System.Drawing.Size(30, 30)
        Me.PicOu2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu2.TabIndex = 449
        Me.PicOu2.TabStop = False
        '
        'PicOu1
        '
        Me.PicOu1.Image = Global.デジそろ.My.Resources.Resources.王冠小_金
        Me.PicOu1.Location = New System.Drawing.Point(680, 178)
        Me.PicOu1.Name = "PicOu1"
        Me.PicOu1.Size = New System.Drawing.Size(30, 30)
        Me.PicOu1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu1.TabIndex = 448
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
        Me.GcLBTime.TabIndex = 447
        Me.GcLBTime.Text = "0.00秒"
        Me.GcLBTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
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
        Me.GcLTime3.TabIndex = 446
        Me.GcLTime3.Text = "0.00秒"
        Me.GcLTime3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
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
        Me.GcLTime2.TabIndex = 445
        Me.GcLTime2.Text = "0.00秒"
        Me.GcLTime2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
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
        Me.GcLTime1.TabIndex = 444
        Me.GcLTime1.Text = "0.00秒"
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLM2
        '
        Me.GcLM2.BackColor = System.Drawing.Color.White
        Me.GcLM2.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM2.Location = New System.Drawing.Point(674, 151)
        Me.GcLM2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM2.Name = "GcLM2"
        Me.GcLM2.Size = New System.Drawing.Size(189, 20)
        Me.GcLM2.TabIndex = 443
        Me.GcLM2.Text = "かくとくをめざそう"
        Me.GcLM2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLM2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLM1
        '
        Me.GcLM1.BackColor = System.Drawing.Color.White
        Me.GcLM1.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM1.Location = New System.Drawing.Point(674, 132)
        Me.GcLM1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM1.Name = "GcLM1"
        Me.GcLM1.Size = New System.Drawing.Size(189, 20)
        Me.GcLM1.TabIndex = 442
        Me.GcLM1.Text = "きんのおうかん"
        Me.GcLM1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLM1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLW.TabIndex = 441
        Me.GcLW.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLW.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLTime
        '
        Me.GcLTime.BackColor = System.Drawing.Color.White
        Me.GcLTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime.Location = New System.Drawing.Point(475, 484)
        Me.GcLTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime.Name = "GcLTime"
        Me.GcLTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime.TabIndex = 440
        Me.GcLTime.Text = "0.00秒"
        Me.GcLTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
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
        Me.GcLabel2.TabIndex = 439
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL14
        '
        Me.GcL14.BackColor = System.Drawing.Color.White
        Me.GcL14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL14.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL14.Location = New System.Drawing.Point(440, 159)
        Me.GcL14.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL14.Name = "GcL14"
        Me.GcL14.Size = New System.Drawing.Size(35, 35)
        Me.GcL14.TabIndex = 423
        Me.GcL14.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL14.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL13
        '
        Me.GcL13.BackColor = System.Drawing.Color.White
        Me.GcL13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL13.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL13.Location = New System.Drawing.Point(406, 159)
        Me.GcL13.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL13.Name = "GcL13"
        Me.GcL13.Size = New System.Drawing.Size(35, 35)
        Me.GcL13.TabIndex = 422
        Me.GcL13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL12
        '
        Me.GcL12.BackColor = System.Drawing.Color.White
        Me.GcL12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL12.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL12.Location = New System.Drawing.Point(372, 159)
        Me.GcL12.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL12.Name = "GcL12"
        Me.GcL12.Size = New System.Drawing.Size(35, 35)
        Me.GcL12.TabIndex = 421
        Me.GcL12.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL12.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL11
        '
        Me.GcL11.BackColor = System.Drawing.Color.White
        Me.GcL11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL11.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL11.Location = New System.Drawing.Point(338, 159)
        Me.GcL11.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL11.Name = "GcL11"
        Me.GcL11.Size = New System.Drawing.Size(35, 35)
        Me.GcL11.TabIndex = 420
        Me.GcL11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLL1
        '
        Me.GcLL1.BackColor = System.Drawing.Color.White
        Me.GcLL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLL1.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLL1.Location = New System.Drawing.Point(304, 159)
        Me.GcLL1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLL1.Name = "GcLL1"
        Me.GcLL1.Size = New System.Drawing.Size(35, 35)
        Me.GcLL1.TabIndex = 419
        Me.GcLL1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLL1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT4
        '
        Me.GcLT4.BackColor = System.Drawing.Color.White
        Me.GcLT4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT4.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLT4.Location = New System.Drawing.Point(440, 125)
        Me.GcLT4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT4.Name = "GcLT4"
        Me.GcLT4.Size = New System.Drawing.Size(35, 35)
        Me.GcLT4.TabIndex = 418
        Me.GcLT4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT3
        '
        Me.GcLT3.BackColor = System.Drawing.Color.White
        Me.GcLT3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT3.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLT3.Location = New System.Drawing.Point(406, 125)
        Me.GcLT3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT3.Name = "GcLT3"
        Me.GcLT3.Size = New System.Drawing.Size(35, 35)
        Me.GcLT3.TabIndex = 417
        Me.GcLT3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT2
        '
        Me.GcLT2.BackColor = System.Drawing.Color.White
        Me.GcLT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT2.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLT2.Location = New System.Drawing.Point(372, 125)
        Me.GcLT2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT2.Name = "GcLT2"
        Me.GcLT2.Size = New System.Drawing.Size(35, 35)
        Me.GcLT2.TabIndex = 416
        Me.GcLT2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT1
        '
        Me.GcLT1.BackColor = System.Drawing.Color.White
        Me.GcLT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT1.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLT1.Location = New System.Drawing.Point(338, 125)
        Me.GcLT1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT1.Name = "GcLT1"
        Me.GcLT1.Size = New System.Drawing.Size(35, 35)
        Me.GcLT1.TabIndex = 415
        Me.GcLT1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLabel1
        '
        Me.GcLabel1.BackColor = System.Drawing.Color.White
        Me.GcLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLabel1.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(304, 125)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(35, 35)
        Me.GcLabel1.TabIndex = 414
        Me.GcLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcButtonStartB.TabIndex = 413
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
        Me.GcButtonEnd.TabIndex = 412
        Me.GcButtonEnd.TabStop = False
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 53)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 411
        Me.Lname.Text = "１０さがし"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GcLT5
        '
        Me.GcLT5.BackColor = System.Drawing.Color.White
        Me.GcLT5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT5.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLT5.Location = New System.Drawing.Point(474, 125)
        Me.GcLT5.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT5.Name = "GcLT5"
        Me.GcLT5.Size = New System.Drawing.Size(35, 35)
        Me.GcLT5.TabIndex = 461
        Me.GcLT5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT6
        '
        Me.GcLT6.BackColor = System.Drawing.Color.White
        Me.GcLT6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT6.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLT6.Location = New System.Drawing.Point(508, 125)
        Me.GcLT6.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT6.Name = "GcLT6"
        Me.GcLT6.Size = New System.Drawing.Size(35, 35)
        Me.GcLT6.TabIndex = 462
        Me.GcLT6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT7
        '
        Me.GcLT7.BackColor = System.Drawing.Color.White
        Me.GcLT7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT7.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLT7.Location = New System.Drawing.Point(542, 125)
        Me.GcLT7.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT7.Name = "GcLT7"
        Me.GcLT7.Size = New System.Drawing.Size(35, 35)
        Me.GcLT7.TabIndex = 463
        Me.GcLT7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT8
        '
        Me.GcLT8.BackColor = System.Drawing.Color.White
        Me.GcLT8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT8.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLT8.Location = New System.Drawing.Point(576, 125)
        Me.GcLT8.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT8.Name = "GcLT8"
        Me.GcLT8.Size = New System.Drawing.Size(35, 35)
        Me.GcLT8.TabIndex = 464
        Me.GcLT8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT9
        '
        Me.GcLT9.BackColor = System.Drawing.Color.White
        Me.GcLT9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT9.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLT9.Location = New System.Drawing.Point(610, 125)
        Me.GcLT9.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT9.Name = "GcLT9"
        Me.GcLT9.Size = New System.Drawing.Size(35, 35)
        Me.GcLT9.TabIndex = 465
        Me.GcLT9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL19
        '
        Me.GcL19.BackColor = System.Drawing.Color.White
        Me.GcL19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL19.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL19.Location = New System.Drawing.Point(610, 159)
        Me.GcL19.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL19.Name = "GcL19"
        Me.GcL19.Size = New System.Drawing.Size(35, 35)
        Me.GcL19.TabIndex = 470
        Me.GcL19.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL19.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL18
        '
        Me.GcL18.BackColor = System.Drawing.Color.White
        Me.GcL18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL18.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL18.Location = New System.Drawing.Point(576, 159)
        Me.GcL18.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL18.Name = "GcL18"
        Me.GcL18.Size = New System.Drawing.Size(35, 35)
        Me.GcL18.TabIndex = 469
        Me.GcL18.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL18.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL17
        '
        Me.GcL17.BackColor = System.Drawing.Color.White
        Me.GcL17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL17.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL17.Location = New System.Drawing.Point(542, 159)
        Me.GcL17.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL17.Name = "GcL17"
        Me.GcL17.Size = New System.Drawing.Size(35, 35)
        Me.GcL17.TabIndex = 468
        Me.GcL17.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL17.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL16
        '
        Me.GcL16.BackColor = System.Drawing.Color.White
        Me.GcL16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL16.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL16.Location = New System.Drawing.Point(508, 159)
        Me.GcL16.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL16.Name = "GcL16"
        Me.GcL16.Size = New System.Drawing.Size(35, 35)
        Me.GcL16.TabIndex = 467
        Me.GcL16.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL16.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL15
        '
        Me.GcL15.BackColor = System.Drawing.Color.White
        Me.GcL15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL15.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL15.Location = New System.Drawing.Point(474, 159)
        Me.GcL15.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL15.Name = "GcL15"
        Me.GcL15.Size = New System.Drawing.Size(35, 35)
        Me.GcL15.TabIndex = 466
        Me.GcL15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL29
        '
        Me.GcL29.BackColor = System.Drawing.Color.White
        Me.GcL29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL29.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL29.Location = New System.Drawing.Point(610, 193)
        Me.GcL29.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL29.Name = "GcL29"
        Me.GcL29.Size = New System.Drawing.Size(35, 35)
        Me.GcL29.TabIndex = 480
        Me.GcL29.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL29.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL28
        '
        Me.GcL28.BackColor = System.Drawing.Color.White
        Me.GcL28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL28.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL28.Location = New System.Drawing.Point(576, 193)
        Me.GcL28.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL28.Name = "GcL28"
        Me.GcL28.Size = New System.Drawing.Size(35, 35)
        Me.GcL28.TabIndex = 479
        Me.GcL28.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL28.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL27
        '
        Me.GcL27.BackColor = System.Drawing.Color.White
        Me.GcL27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL27.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL27.Location = New System.Drawing.Point(542, 193)
        Me.GcL27.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL27.Name = "GcL27"
        Me.GcL27.Size = New System.Drawing.Size(35, 35)
        Me.GcL27.TabIndex = 478
        Me.GcL27.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL27.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL26
        '
        Me.GcL26.BackColor = System.Drawing.Color.White
        Me.GcL26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL26.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL26.Location = New System.Drawing.Point(508, 193)
        Me.GcL26.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL26.Name = "GcL26"
        Me.GcL26.Size = New System.Drawing.Size(35, 35)
        Me.GcL26.TabIndex = 477
        Me.GcL26.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL26.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL25
        '
        Me.GcL25.BackColor = System.Drawing.Color.White
        Me.GcL25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL25.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL25.Location = New System.Drawing.Point(474, 193)
        Me.GcL25.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL25.Name = "GcL25"
        Me.GcL25.Size = New System.Drawing.Size(35, 35)
        Me.GcL25.TabIndex = 476
        Me.GcL25.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL25.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL24
        '
        Me.GcL24.BackColor = System.Drawing.Color.White
        Me.GcL24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL24.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL24.Location = New System.Drawing.Point(440, 193)
        Me.GcL24.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL24.Name = "GcL24"
        Me.GcL24.Size = New System.Drawing.Size(35, 35)
        Me.GcL24.TabIndex = 475
        Me.GcL24.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL24.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL23
        '
        Me.GcL23.BackColor = System.Drawing.Color.White
        Me.GcL23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL23.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL23.Location = New System.Drawing.Point(406, 193)
        Me.GcL23.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL23.Name = "GcL23"
        Me.GcL23.Size = New System.Drawing.Size(35, 35)
        Me.GcL23.TabIndex = 474
        Me.GcL23.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL23.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL22
        '
        Me.GcL22.BackColor = System.Drawing.Color.White
        Me.GcL22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL22.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL22.Location = New System.Drawing.Point(372, 193)
        Me.GcL22.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL22.Name = "GcL22"
        Me.GcL22.Size = New System.Drawing.Size(35, 35)
        Me.GcL22.TabIndex = 473
        Me.GcL22.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL22.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL21
        '
        Me.GcL21.BackColor = System.Drawing.Color.White
        Me.GcL21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL21.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL21.Location = New System.Drawing.Point(338, 193)
        Me.GcL21.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL21.Name = "GcL21"
        Me.GcL21.Size = New System.Drawing.Size(35, 35)
        Me.GcL21.TabIndex = 472
        Me.GcL21.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL21.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLL2
        '
        Me.GcLL2.BackColor = System.Drawing.Color.White
        Me.GcLL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLL2.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLL2.Location = New System.Drawing.Point(304, 193)
        Me.GcLL2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLL2.Name = "GcLL2"
        Me.GcLL2.Size = New System.Drawing.Size(35, 35)
        Me.GcLL2.TabIndex = 471
        Me.GcLL2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLL2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL39
        '
        Me.GcL39.BackColor = System.Drawing.Color.White
        Me.GcL39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL39.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL39.Location = New System.Drawing.Point(610, 226)
        Me.GcL39.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL39.Name = "GcL39"
        Me.GcL39.Size = New System.Drawing.Size(35, 35)
        Me.GcL39.TabIndex = 490
        Me.GcL39.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL39.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL38
        '
        Me.GcL38.BackColor = System.Drawing.Color.White
        Me.GcL38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL38.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL38.Location = New System.Drawing.Point(576, 226)
        Me.GcL38.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL38.Name = "GcL38"
        Me.GcL38.Size = New System.Drawing.Size(35, 35)
        Me.GcL38.TabIndex = 489
        Me.GcL38.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL38.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel37
        '
        Me.AnswerLabel37.BackColor = System.Drawing.Color.White
        Me.AnswerLabel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel37.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel37.Location = New System.Drawing.Point(542, 226)
        Me.AnswerLabel37.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel37.Name = "AnswerLabel37"
        Me.AnswerLabel37.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel37.TabIndex = 488
        Me.AnswerLabel37.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel37.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel36
        '
        Me.AnswerLabel36.BackColor = System.Drawing.Color.White
        Me.AnswerLabel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel36.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel36.Location = New System.Drawing.Point(508, 226)
        Me.AnswerLabel36.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel36.Name = "AnswerLabel36"
        Me.AnswerLabel36.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel36.TabIndex = 487
        Me.AnswerLabel36.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel36.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel35
        '
        Me.AnswerLabel35.BackColor = System.Drawing.Color.White
        Me.AnswerLabel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel35.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel35.Location = New System.Drawing.Point(474, 226)
        Me.AnswerLabel35.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel35.Name = "AnswerLabel35"
        Me.AnswerLabel35.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel35.TabIndex = 486
        Me.AnswerLabel35.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel35.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel34
        '
        Me.AnswerLabel34.BackColor = System.Drawing.Color.White
        Me.AnswerLabel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel34.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel34.Location = New System.Drawing.Point(440, 226)
        Me.AnswerLabel34.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel34.Name = "AnswerLabel34"
        Me.AnswerLabel34.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel34.TabIndex = 485
        Me.AnswerLabel34.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel34.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel33
        '
        Me.AnswerLabel33.BackColor = System.Drawing.Color.White
        Me.AnswerLabel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel33.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel33.Location = New System.Drawing.Point(406, 226)
        Me.AnswerLabel33.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel33.Name = "AnswerLabel33"
        Me.AnswerLabel33.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel33.TabIndex = 484
        Me.AnswerLabel33.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel33.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel32
        '
        Me.AnswerLabel32.BackColor = System.Drawing.Color.White
        Me.AnswerLabel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel32.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel32.Location = New System.Drawing.Point(372, 226)
        Me.AnswerLabel32.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel32.Name = "AnswerLabel32"
        Me.AnswerLabel32.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel32.TabIndex = 483
        Me.AnswerLabel32.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel32.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel31
        '
        Me.AnswerLabel31.BackColor = System.Drawing.Color.White
        Me.AnswerLabel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel31.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel31.Location = New System.Drawing.Point(338, 226)
        Me.AnswerLabel31.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel31.Name = "AnswerLabel31"
        Me.AnswerLabel31.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel31.TabIndex = 482
        Me.AnswerLabel31.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel31.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SpareLabel3
        '
        Me.SpareLabel3.BackColor = System.Drawing.Color.White
        Me.SpareLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpareLabel3.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SpareLabel3.Location = New System.Drawing.Point(304, 226)
        Me.SpareLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.SpareLabel3.Name = "SpareLabel3"
        Me.SpareLabel3.Size = New System.Drawing.Size(35, 35)
        Me.SpareLabel3.TabIndex = 481
        Me.SpareLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.SpareLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel49
        '
        Me.AnswerLabel49.BackColor = System.Drawing.Color.White
        Me.AnswerLabel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel49.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel49.Location = New System.Drawing.Point(610, 260)
        Me.AnswerLabel49.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel49.Name = "AnswerLabel49"
        Me.AnswerLabel49.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel49.TabIndex = 500
        Me.AnswerLabel49.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel49.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel48
        '
        Me.AnswerLabel48.BackColor = System.Drawing.Color.White
        Me.AnswerLabel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel48.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel48.Location = New System.Drawing.Point(576, 260)
        Me.AnswerLabel48.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel48.Name = "AnswerLabel48"
        Me.AnswerLabel48.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel48.TabIndex = 499
        Me.AnswerLabel48.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel48.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel47
        '
        Me.AnswerLabel47.BackColor = System.Drawing.Color.White
        Me.AnswerLabel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel47.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel47.Location = New System.Drawing.Point(542, 260)
        Me.AnswerLabel47.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel47.Name = "AnswerLabel47"
        Me.AnswerLabel47.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel47.TabIndex = 498
        Me.AnswerLabel47.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel47.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel46
        '
        Me.AnswerLabel46.BackColor = System.Drawing.Color.White
        Me.AnswerLabel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel46.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel46.Location = New System.Drawing.Point(508, 260)
        Me.AnswerLabel46.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel46.Name = "AnswerLabel46"
        Me.AnswerLabel46.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel46.TabIndex = 497
        Me.AnswerLabel46.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel46.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel45
        '
        Me.AnswerLabel45.BackColor = System.Drawing.Color.White
        Me.AnswerLabel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel45.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel45.Location = New System.Drawing.Point(474, 260)
        Me.AnswerLabel45.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel45.Name = "AnswerLabel45"
        Me.AnswerLabel45.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel45.TabIndex = 496
        Me.AnswerLabel45.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel45.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel44
        '
        Me.AnswerLabel44.BackColor = System.Drawing.Color.White
        Me.AnswerLabel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel44.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel44.Location = New System.Drawing.Point(440, 260)
        Me.AnswerLabel44.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel44.Name = "AnswerLabel44"
        Me.AnswerLabel44.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel44.TabIndex = 495
        Me.AnswerLabel44.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel44.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel43
        '
        Me.AnswerLabel43.BackColor = System.Drawing.Color.White
        Me.AnswerLabel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel43.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel43.Location = New System.Drawing.Point(406, 260)
        Me.AnswerLabel43.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel43.Name = "AnswerLabel43"
        Me.AnswerLabel43.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel43.TabIndex = 494
        Me.AnswerLabel43.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel43.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel42
        '
        Me.AnswerLabel42.BackColor = System.Drawing.Color.White
        Me.AnswerLabel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel42.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel42.Location = New System.Drawing.Point(372, 260)
        Me.AnswerLabel42.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel42.Name = "AnswerLabel42"
        Me.AnswerLabel42.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel42.TabIndex = 493
        Me.AnswerLabel42.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel42.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel41
        '
        Me.AnswerLabel41.BackColor = System.Drawing.Color.White
        Me.AnswerLabel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel41.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel41.Location = New System.Drawing.Point(338, 260)
        Me.AnswerLabel41.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel41.Name = "AnswerLabel41"
        Me.AnswerLabel41.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel41.TabIndex = 492
        Me.AnswerLabel41.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel41.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SpareLabel4
        '
        Me.SpareLabel4.BackColor = System.Drawing.Color.White
        Me.SpareLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpareLabel4.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SpareLabel4.Location = New System.Drawing.Point(304, 260)
        Me.SpareLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.SpareLabel4.Name = "SpareLabel4"
        Me.SpareLabel4.Size = New System.Drawing.Size(35, 35)
        Me.SpareLabel4.TabIndex = 491
        Me.SpareLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.SpareLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel59
        '
        Me.AnswerLabel59.BackColor = System.Drawing.Color.White
        Me.AnswerLabel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel59.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel59.Location = New System.Drawing.Point(610, 294)
        Me.AnswerLabel59.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel59.Name = "AnswerLabel59"
        Me.AnswerLabel59.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel59.TabIndex = 510
        Me.AnswerLabel59.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel59.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel58
        '
        Me.AnswerLabel58.BackColor = System.Drawing.Color.White
        Me.AnswerLabel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel58.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel58.Location = New System.Drawing.Point(576, 294)
        Me.AnswerLabel58.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel58.Name = "AnswerLabel58"
        Me.AnswerLabel58.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel58.TabIndex = 509
        Me.AnswerLabel58.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel58.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel57
        '
        Me.AnswerLabel57.BackColor = System.Drawing.Color.White
        Me.AnswerLabel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel57.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel57.Location = New System.Drawing.Point(542, 294)
        Me.AnswerLabel57.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel57.Name = "AnswerLabel57"
        Me.AnswerLabel57.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel57.TabIndex = 508
        Me.AnswerLabel57.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel57.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel56
        '
        Me.AnswerLabel56.BackColor = System.Drawing.Color.White
        Me.AnswerLabel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel56.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel56.Location = New System.Drawing.Point(508, 294)
        Me.AnswerLabel56.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel56.Name = "AnswerLabel56"
        Me.AnswerLabel56.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel56.TabIndex = 507
        Me.AnswerLabel56.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel56.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel55
        '
        Me.AnswerLabel55.BackColor = System.Drawing.Color.White
        Me.AnswerLabel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel55.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel55.Location = New System.Drawing.Point(474, 294)
        Me.AnswerLabel55.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel55.Name = "AnswerLabel55"
        Me.AnswerLabel55.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel55.TabIndex = 506
        Me.AnswerLabel55.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel55.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel54
        '
        Me.AnswerLabel54.BackColor = System.Drawing.Color.White
        Me.AnswerLabel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel54.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel54.Location = New System.Drawing.Point(440, 294)
        Me.AnswerLabel54.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel54.Name = "AnswerLabel54"
        Me.AnswerLabel54.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel54.TabIndex = 505
        Me.AnswerLabel54.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel54.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel53
        '
        Me.AnswerLabel53.BackColor = System.Drawing.Color.White
        Me.AnswerLabel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel53.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel53.Location = New System.Drawing.Point(406, 294)
        Me.AnswerLabel53.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel53.Name = "AnswerLabel53"
        Me.AnswerLabel53.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel53.TabIndex = 504
        Me.AnswerLabel53.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel53.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel52
        '
        Me.AnswerLabel52.BackColor = System.Drawing.Color.White
        Me.AnswerLabel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel52.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel52.Location = New System.Drawing.Point(372, 294)
        Me.AnswerLabel52.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel52.Name = "AnswerLabel52"
        Me.AnswerLabel52.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel52.TabIndex = 503
        Me.AnswerLabel52.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel52.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel51
        '
        Me.AnswerLabel51.BackColor = System.Drawing.Color.White
        Me.AnswerLabel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel51.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel51.Location = New System.Drawing.Point(338, 294)
        Me.AnswerLabel51.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel51.Name = "AnswerLabel51"
        Me.AnswerLabel51.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel51.TabIndex = 502
        Me.AnswerLabel51.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel51.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SpareLabel5
        '
        Me.SpareLabel5.BackColor = System.Drawing.Color.White
        Me.SpareLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpareLabel5.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SpareLabel5.Location = New System.Drawing.Point(304, 294)
        Me.SpareLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.SpareLabel5.Name = "SpareLabel5"
        Me.SpareLabel5.Size = New System.Drawing.Size(35, 35)
        Me.SpareLabel5.TabIndex = 501
        Me.SpareLabel5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.SpareLabel5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel69
        '
        Me.AnswerLabel69.BackColor = System.Drawing.Color.White
        Me.AnswerLabel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel69.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel69.Location = New System.Drawing.Point(610, 328)
        Me.AnswerLabel69.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel69.Name = "AnswerLabel69"
        Me.AnswerLabel69.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel69.TabIndex = 520
        Me.AnswerLabel69.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel69.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel68
        '
        Me.AnswerLabel68.BackColor = System.Drawing.Color.White
        Me.AnswerLabel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel68.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel68.Location = New System.Drawing.Point(576, 328)
        Me.AnswerLabel68.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel68.Name = "AnswerLabel68"
        Me.AnswerLabel68.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel68.TabIndex = 519
        Me.AnswerLabel68.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel68.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel67
        '
        Me.AnswerLabel67.BackColor = System.Drawing.Color.White
        Me.AnswerLabel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel67.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel67.Location = New System.Drawing.Point(542, 328)
        Me.AnswerLabel67.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel67.Name = "AnswerLabel67"
        Me.AnswerLabel67.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel67.TabIndex = 518
        Me.AnswerLabel67.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel67.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel66
        '
        Me.AnswerLabel66.BackColor = System.Drawing.Color.White
        Me.AnswerLabel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel66.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel66.Location = New System.Drawing.Point(508, 328)
        Me.AnswerLabel66.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel66.Name = "AnswerLabel66"
        Me.AnswerLabel66.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel66.TabIndex = 517
        Me.AnswerLabel66.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel66.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel65
        '
        Me.AnswerLabel65.BackColor = System.Drawing.Color.White
        Me.AnswerLabel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel65.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel65.Location = New System.Drawing.Point(474, 328)
        Me.AnswerLabel65.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel65.Name = "AnswerLabel65"
        Me.AnswerLabel65.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel65.TabIndex = 516
        Me.AnswerLabel65.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel65.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel64
        '
        Me.AnswerLabel64.BackColor = System.Drawing.Color.White
        Me.AnswerLabel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel64.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel64.Location = New System.Drawing.Point(440, 328)
        Me.AnswerLabel64.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel64.Name = "AnswerLabel64"
        Me.AnswerLabel64.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel64.TabIndex = 515
        Me.AnswerLabel64.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel64.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel63
        '
        Me.AnswerLabel63.BackColor = System.Drawing.Color.White
        Me.AnswerLabel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel63.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel63.Location = New System.Drawing.Point(406, 328)
        Me.AnswerLabel63.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel63.Name = "AnswerLabel63"
        Me.AnswerLabel63.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel63.TabIndex = 514
        Me.AnswerLabel63.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel63.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel62
        '
        Me.AnswerLabel62.BackColor = System.Drawing.Color.White
        Me.AnswerLabel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel62.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel62.Location = New System.Drawing.Point(372, 328)
        Me.AnswerLabel62.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel62.Name = "AnswerLabel62"
        Me.AnswerLabel62.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel62.TabIndex = 513
        Me.AnswerLabel62.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel62.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel61
        '
        Me.AnswerLabel61.BackColor = System.Drawing.Color.White
        Me.AnswerLabel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel61.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel61.Location = New System.Drawing.Point(338, 328)
        Me.AnswerLabel61.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel61.Name = "AnswerLabel61"
        Me.AnswerLabel61.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel61.TabIndex = 512
        Me.AnswerLabel61.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel61.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SpareLabel6
        '
        Me.SpareLabel6.BackColor = System.Drawing.Color.White
        Me.SpareLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpareLabel6.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SpareLabel6.Location = New System.Drawing.Point(304, 328)
        Me.SpareLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.SpareLabel6.Name = "SpareLabel6"
        Me.SpareLabel6.Size = New System.Drawing.Size(35, 35)
        Me.SpareLabel6.TabIndex = 511
        Me.SpareLabel6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.SpareLabel6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel79
        '
        Me.AnswerLabel79.BackColor = System.Drawing.Color.White
        Me.AnswerLabel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel79.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel79.Location = New System.Drawing.Point(610, 362)
        Me.AnswerLabel79.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel79.Name = "AnswerLabel79"
        Me.AnswerLabel79.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel79.TabIndex = 530
        Me.AnswerLabel79.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel79.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel78
        '
        Me.AnswerLabel78.BackColor = System.Drawing.Color.White
        Me.AnswerLabel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel78.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel78.Location = New System.Drawing.Point(576, 362)
        Me.AnswerLabel78.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel78.Name = "AnswerLabel78"
        Me.AnswerLabel78.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel78.TabIndex = 529
        Me.AnswerLabel78.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel78.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel77
        '
        Me.AnswerLabel77.BackColor = System.Drawing.Color.White
        Me.AnswerLabel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel77.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel77.Location = New System.Drawing.Point(542, 362)
        Me.AnswerLabel77.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel77.Name = "AnswerLabel77"
        Me.AnswerLabel77.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel77.TabIndex = 528
        Me.AnswerLabel77.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel77.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel76
        '
        Me.AnswerLabel76.BackColor = System.Drawing.Color.White
        Me.AnswerLabel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel76.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel76.Location = New System.Drawing.Point(508, 362)
        Me.AnswerLabel76.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel76.Name = "AnswerLabel76"
        Me.AnswerLabel76.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel76.TabIndex = 527
        Me.AnswerLabel76.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel76.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel75
        '
        Me.AnswerLabel75.BackColor = System.Drawing.Color.White
        Me.AnswerLabel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel75.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel75.Location = New System.Drawing.Point(474, 362)
        Me.AnswerLabel75.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel75.Name = "AnswerLabel75"
        Me.AnswerLabel75.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel75.TabIndex = 526
        Me.AnswerLabel75.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel75.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel74
        '
        Me.AnswerLabel74.BackColor = System.Drawing.Color.White
        Me.AnswerLabel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel74.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel74.Location = New System.Drawing.Point(440, 362)
        Me.AnswerLabel74.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel74.Name = "AnswerLabel74"
        Me.AnswerLabel74.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel74.TabIndex = 525
        Me.AnswerLabel74.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel74.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel73
        '
        Me.AnswerLabel73.BackColor = System.Drawing.Color.White
        Me.AnswerLabel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel73.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel73.Location = New System.Drawing.Point(406, 362)
        Me.AnswerLabel73.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel73.Name = "AnswerLabel73"
        Me.AnswerLabel73.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel73.TabIndex = 524
        Me.AnswerLabel73.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel73.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel72
        '
        Me.AnswerLabel72.BackColor = System.Drawing.Color.White
        Me.AnswerLabel72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel72.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel72.Location = New System.Drawing.Point(372, 362)
        Me.AnswerLabel72.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel72.Name = "AnswerLabel72"
        Me.AnswerLabel72.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel72.TabIndex = 523
        Me.AnswerLabel72.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel72.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel71
        '
        Me.AnswerLabel71.BackColor = System.Drawing.Color.White
        Me.AnswerLabel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel71.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel71.Location = New System.Drawing.Point(338, 362)
        Me.AnswerLabel71.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel71.Name = "AnswerLabel71"
        Me.AnswerLabel71.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel71.TabIndex = 522
        Me.AnswerLabel71.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel71.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'HintLabel7
        '
        Me.HintLabel7.BackColor = System.Drawing.Color.White
        Me.HintLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HintLabel7.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HintLabel7.Location = New System.Drawing.Point(304, 362)
        Me.HintLabel7.Margin = New System.Windows.Forms.Padding(0)
        Me.HintLabel7.Name = "HintLabel7"
        Me.HintLabel7.Size = New System.Drawing.Size(35, 35)
        Me.HintLabel7.TabIndex = 521
        Me.HintLabel7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.HintLabel7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel89
        '
        Me.AnswerLabel89.BackColor = System.Drawing.Color.White
        Me.AnswerLabel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel89.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel89.Location = New System.Drawing.Point(610, 396)
        Me.AnswerLabel89.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel89.Name = "AnswerLabel89"
        Me.AnswerLabel89.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel89.TabIndex = 540
        Me.AnswerLabel89.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel89.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel88
        '
        Me.AnswerLabel88.BackColor = System.Drawing.Color.White
        Me.AnswerLabel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel88.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel88.Location = New System.Drawing.Point(576, 396)
        Me.AnswerLabel88.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel88.Name = "AnswerLabel88"
        Me.AnswerLabel88.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel88.TabIndex = 539
        Me.AnswerLabel88.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel88.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel87
        '
        Me.AnswerLabel87.BackColor = System.Drawing.Color.White
        Me.AnswerLabel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel87.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel87.Location = New System.Drawing.Point(542, 396)
        Me.AnswerLabel87.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel87.Name = "AnswerLabel87"
        Me.AnswerLabel87.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel87.TabIndex = 538
        Me.AnswerLabel87.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel87.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel86
        '
        Me.AnswerLabel86.BackColor = System.Drawing.Color.White
        Me.AnswerLabel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel86.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel86.Location = New System.Drawing.Point(508, 396)
        Me.AnswerLabel86.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel86.Name = "AnswerLabel86"
        Me.AnswerLabel86.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel86.TabIndex = 537
        Me.AnswerLabel86.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel86.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel85
        '
        Me.AnswerLabel85.BackColor = System.Drawing.Color.White
        Me.AnswerLabel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel85.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel85.Location = New System.Drawing.Point(474, 396)
        Me.AnswerLabel85.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel85.Name = "AnswerLabel85"
        Me.AnswerLabel85.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel85.TabIndex = 536
        Me.AnswerLabel85.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel85.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel84
        '
        Me.AnswerLabel84.BackColor = System.Drawing.Color.White
        Me.AnswerLabel84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel84.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel84.Location = New System.Drawing.Point(440, 396)
        Me.AnswerLabel84.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel84.Name = "AnswerLabel84"
        Me.AnswerLabel84.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel84.TabIndex = 535
        Me.AnswerLabel84.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel84.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel83
        '
        Me.AnswerLabel83.BackColor = System.Drawing.Color.White
        Me.AnswerLabel83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel83.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel83.Location = New System.Drawing.Point(406, 396)
        Me.AnswerLabel83.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel83.Name = "AnswerLabel83"
        Me.AnswerLabel83.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel83.TabIndex = 534
        Me.AnswerLabel83.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel83.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel82
        '
        Me.AnswerLabel82.BackColor = System.Drawing.Color.White
        Me.AnswerLabel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel82.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel82.Location = New System.Drawing.Point(372, 396)
        Me.AnswerLabel82.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel82.Name = "AnswerLabel82"
        Me.AnswerLabel82.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel82.TabIndex = 533
        Me.AnswerLabel82.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel82.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel81
        '
        Me.AnswerLabel81.BackColor = System.Drawing.Color.White
        Me.AnswerLabel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel81.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel81.Location = New System.Drawing.Point(338, 396)
        Me.AnswerLabel81.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel81.Name = "AnswerLabel81"
        Me.AnswerLabel81.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel81.TabIndex = 532
        Me.AnswerLabel81.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel81.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'HintLabel8
        '
        Me.HintLabel8.BackColor = System.Drawing.Color.White
        Me.HintLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HintLabel8.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HintLabel8.Location = New System.Drawing.Point(304, 396)
        Me.HintLabel8.Margin = New System.Windows.Forms.Padding(0)
        Me.HintLabel8.Name = "HintLabel8"
        Me.HintLabel8.Size = New System.Drawing.Size(35, 35)
        Me.HintLabel8.TabIndex = 531
        Me.HintLabel8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.HintLabel8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel99
        '
        Me.AnswerLabel99.BackColor = System.Drawing.Color.White
        Me.AnswerLabel99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel99.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel99.Location = New System.Drawing.Point(610, 430)
        Me.AnswerLabel99.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel99.Name = "AnswerLabel99"
        Me.AnswerLabel99.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel99.TabIndex = 550
        Me.AnswerLabel99.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel99.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel98
        '
        Me.AnswerLabel98.BackColor = System.Drawing.Color.White
        Me.AnswerLabel98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel98.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel98.Location = New System.Drawing.Point(576, 430)
        Me.AnswerLabel98.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel98.Name = "AnswerLabel98"
        Me.AnswerLabel98.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel98.TabIndex = 549
        Me.AnswerLabel98.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel98.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel97
        '
        Me.AnswerLabel97.BackColor = System.Drawing.Color.White
        Me.AnswerLabel97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel97.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel97.Location = New System.Drawing.Point(542, 430)
        Me.AnswerLabel97.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel97.Name = "AnswerLabel97"
        Me.AnswerLabel97.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel97.TabIndex = 548
        Me.AnswerLabel97.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel97.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel96
        '
        Me.AnswerLabel96.BackColor = System.Drawing.Color.White
        Me.AnswerLabel96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel96.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel96.Location = New System.Drawing.Point(508, 430)
        Me.AnswerLabel96.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel96.Name = "AnswerLabel96"
        Me.AnswerLabel96.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel96.TabIndex = 547
        Me.AnswerLabel96.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel96.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel95
        '
        Me.AnswerLabel95.BackColor = System.Drawing.Color.White
        Me.AnswerLabel95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel95.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel95.Location = New System.Drawing.Point(474, 430)
        Me.AnswerLabel95.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel95.Name = "AnswerLabel95"
        Me.AnswerLabel95.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel95.TabIndex = 546
        Me.AnswerLabel95.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel95.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel94
        '
        Me.AnswerLabel94.BackColor = System.Drawing.Color.White
        Me.AnswerLabel94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel94.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel94.Location = New System.Drawing.Point(440, 430)
        Me.AnswerLabel94.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel94.Name = "AnswerLabel94"
        Me.AnswerLabel94.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel94.TabIndex = 545
        Me.AnswerLabel94.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel94.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel93
        '
        Me.AnswerLabel93.BackColor = System.Drawing.Color.White
        Me.AnswerLabel93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel93.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel93.Location = New System.Drawing.Point(406, 430)
        Me.AnswerLabel93.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel93.Name = "AnswerLabel93"
        Me.AnswerLabel93.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel93.TabIndex = 544
        Me.AnswerLabel93.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel93.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel92
        '
        Me.AnswerLabel92.BackColor = System.Drawing.Color.White
        Me.AnswerLabel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel92.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel92.Location = New System.Drawing.Point(372, 430)
        Me.AnswerLabel92.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel92.Name = "AnswerLabel92"
        Me.AnswerLabel92.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel92.TabIndex = 543
        Me.AnswerLabel92.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel92.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'HintLabel9
        '
        Me.HintLabel9.BackColor = System.Drawing.Color.White
        Me.HintLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HintLabel9.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HintLabel9.Location = New System.Drawing.Point(304, 430)
        Me.HintLabel9.Margin = New System.Windows.Forms.Padding(0)
        Me.HintLabel9.Name = "HintLabel9"
        Me.HintLabel9.Size = New System.Drawing.Size(35, 35)
        Me.HintLabel9.TabIndex = 541
        Me.HintLabel9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.HintLabel9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'AnswerLabel91
        '
        Me.AnswerLabel91.BackColor = System.Drawing.Color.White
        Me.AnswerLabel91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel91.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel91.Location = New System.Drawing.Point(338, 430)
        Me.AnswerLabel91.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel91.Name = "AnswerLabel91"
        Me.AnswerLabel91.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel91.TabIndex = 542
        Me.AnswerLabel91.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerLabel91.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcButtonDecide.Location = New System.Drawing.Point(712, 388)
        Me.GcButtonDecide.Name = "GcButtonDecide"
        Me.GcButtonDecide.NormalImage = CType(resources.GetObject("GcButtonDecide.NormalImage"), System.Drawing.Image)
        Me.GcButtonDecide.PressedImage = CType(resources.GetObject("GcButtonDecide.PressedImage"), System.Drawing.Image)
        Me.GcButtonDecide.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonDecide.TabIndex = 929
        Me.GcButtonDecide.TabStop = False
        Me.GcButtonDecide.Text = "けってい"
        Me.GcButtonDecide.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonDecide.UseVisualStyleBackColor = True
        Me.GcButtonDecide.Visible = False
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
        Me.GcShapeHome.TabIndex = 930
        Me.GcShapeHome.TabStop = False
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = True
        '
        'MessageLabel
        '
        Me.MessageLabel.BackColor = System.Drawing.Color.White
        Me.MessageLabel.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(779, 311)
        Me.MessageLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(84, 15)
        Me.MessageLabel.TabIndex = 931
        Me.MessageLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.MessageLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'NumberSearchDrillForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.GcShapeHome)
        Me.Controls.Add(Me.GcButtonDecide)
        Me.Controls.Add(Me.AnswerLabel99)
        Me.Controls.Add(Me.AnswerLabel98)
        Me.Controls.Add(Me.AnswerLabel97)
        Me.Controls.Add(Me.AnswerLabel96)
        Me.Controls.Add(Me.AnswerLabel95)
        Me.Controls.Add(Me.AnswerLabel94)
        Me.Controls.Add(Me.AnswerLabel93)
        Me.Controls.Add(Me.AnswerLabel92)
        Me.Controls.Add(Me.AnswerLabel91)
        Me.Controls.Add(Me.HintLabel9)
        Me.Controls.Add(Me.AnswerLabel89)
        Me.Controls.Add(Me.AnswerLabel88)
        Me.Controls.Add(Me.AnswerLabel87)
        Me.Controls.Add(Me.AnswerLabel86)
        Me.Controls.Add(Me.AnswerLabel85)
        Me.Controls.Add(Me.AnswerLabel84)
        Me.Controls.Add(Me.AnswerLabel83)
        Me.Controls.Add(Me.AnswerLabel82)
        Me.Controls.Add(Me.AnswerLabel81)
        Me.Controls.Add(Me.HintLabel8)
        Me.Controls.Add(Me.AnswerLabel79)
        Me.Controls.Add(Me.AnswerLabel78)
        Me.Controls.Add(Me.AnswerLabel77)
        Me.Controls.Add(Me.AnswerLabel76)
        Me.Controls.Add(Me.AnswerLabel75)
        Me.Controls.Add(Me.AnswerLabel74)
        Me.Controls.Add(Me.AnswerLabel73)
        Me.Controls.Add(Me.AnswerLabel72)
        Me.Controls.Add(Me.AnswerLabel71)
        Me.Controls.Add(Me.HintLabel7)
        Me.Controls.Add(Me.AnswerLabel69)
        Me.Controls.Add(Me.AnswerLabel68)
        Me.Controls.Add(Me.AnswerLabel67)
        Me.Controls.Add(Me.AnswerLabel66)
        Me.Controls.Add(Me.AnswerLabel65)
        Me.Controls.Add(Me.AnswerLabel64)
        Me.Controls.Add(Me.AnswerLabel63)
        Me.Controls.Add(Me.AnswerLabel62)
        Me.Controls.Add(Me.AnswerLabel61)
        Me.Controls.Add(Me.SpareLabel6)
        Me.Controls.Add(Me.AnswerLabel59)
        Me.Controls.Add(Me.AnswerLabel58)
        Me.Controls.Add(Me.AnswerLabel57)
        Me.Controls.Add(Me.AnswerLabel56)
        Me.Controls.Add(Me.AnswerLabel55)
        Me.Controls.Add(Me.AnswerLabel54)
        Me.Controls.Add(Me.AnswerLabel53)
        Me.Controls.Add(Me.AnswerLabel52)
        Me.Controls.Add(Me.AnswerLabel51)
        Me.Controls.Add(Me.SpareLabel5)
        Me.Controls.Add(Me.AnswerLabel49)
        Me.Controls.Add(Me.AnswerLabel48)
        Me.Controls.Add(Me.AnswerLabel47)
        Me.Controls.Add(Me.AnswerLabel46)
        Me.Controls.Add(Me.AnswerLabel45)
        Me.Controls.Add(Me.AnswerLabel44)
        Me.Controls.Add(Me.AnswerLabel43)
        Me.Controls.Add(Me.AnswerLabel42)
        Me.Controls.Add(Me.AnswerLabel41)
        Me.Controls.Add(Me.SpareLabel4)
        Me.Controls.Add(Me.GcL39)
        Me.Controls.Add(Me.GcL38)
        Me.Controls.Add(Me.AnswerLabel37)
        Me.Controls.Add(Me.AnswerLabel36)
        Me.Controls.Add(Me.AnswerLabel35)
        Me.Controls.Add(Me.AnswerLabel34)
        Me.Controls.Add(Me.AnswerLabel33)
        Me.Controls.Add(Me.AnswerLabel32)
        Me.Controls.Add(Me.AnswerLabel31)
        Me.Controls.Add(Me.SpareLabel3)
        Me.Controls.Add(Me.GcL29)
        Me.Controls.Add(Me.GcL28)
        Me.Controls.Add(Me.GcL27)
        Me.Controls.Add(Me.GcL26)
        Me.Controls.Add(Me.GcL25)
        Me.Controls.Add(Me.GcL24)
        Me.Controls.Add(Me.GcL23)
        Me.Controls.Add(Me.GcL22)
        Me.Controls.Add(Me.GcL21)
        Me.Controls.Add(Me.GcLL2)
        Me.Controls.Add(Me.GcL19)
        Me.Controls.Add(Me.GcL18)
        Me.Controls.Add(Me.GcL17)
        Me.Controls.Add(Me.GcL16)
        Me.Controls.Add(Me.GcL15)
        Me.Controls.Add(Me.GcLT9)
        Me.Controls.Add(Me.GcLT8)
        Me.Controls.Add(Me.GcLT7)
        Me.Controls.Add(Me.GcLT6)
        Me.Controls.Add(Me.GcLT5)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.Medal3Label)
        Me.Controls.Add(Me.Medal2Label)
        Me.Controls.Add(Me.Medal1Label)
        Me.Controls.Add(Me.GcLabel15)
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
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcL14)
        Me.Controls.Add(Me.GcL13)
        Me.Controls.Add(Me.GcL12)
        Me.Controls.Add(Me.GcL11)
        Me.Controls.Add(Me.GcLL1)
        Me.Controls.Add(Me.GcLT4)
        Me.Controls.Add(Me.GcLT3)
        Me.Controls.Add(Me.GcLT2)
        Me.Controls.Add(Me.GcLT1)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.Lname)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "NumberSearchDrillForm"
        CType(Me.PicOu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
