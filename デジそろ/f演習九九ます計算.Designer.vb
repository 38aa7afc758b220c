Partial Class f演習九九ます計算
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f演習九九ます計算))
        Me.GcButtonPlayback = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonRecord = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.MemoLabel4 = New GrapeCity.Win.Buttons.GcLabel()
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
        Me.CounterLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CounterLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CounterLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MemoLabel3 = New GrapeCity.Win.Buttons.GcLabel()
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
        Me.MemoLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MemoLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.WrongLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel99 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel98 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel97 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel96 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel95 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel94 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel93 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel92 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel91 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LabelL9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel89 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel88 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel87 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel86 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel85 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel84 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel83 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel82 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel81 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LabelL8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel79 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel78 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CellLabel77 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label76 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label75 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label74 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label73 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label72 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label71 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SecondaryLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label69 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label68 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label67 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label66 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label65 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label64 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label63 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label62 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label61 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SecondaryLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label59 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label58 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label57 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label56 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label55 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label54 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label53 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label52 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label51 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SecondaryLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label49 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label48 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label47 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label46 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label45 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label44 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label43 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label42 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label41 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SecondaryLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label39 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label38 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label37 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label36 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label35 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label34 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label33 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label32 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label31 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SecondaryLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label29 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label28 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label27 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label26 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label25 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label24 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label23 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label22 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label21 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SecondaryLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label19 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label18 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label17 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label16 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TextLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TextLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TextLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TextLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TextLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label14 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label12 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.SecondaryLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TextLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TextLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TextLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TextLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcNum = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GcLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelLv = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.PicOu = New System.Windows.Forms.PictureBox()
        Me.GcLabelMsg2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMsg1 = New GrapeCity.Win.Buttons.GcLabel()
        CType(Me.OutputPicture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputPicture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputPicture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.GcButtonPlayback.TabIndex = 1245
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
        Me.GcButtonRecord.TabIndex = 1244
        Me.GcButtonRecord.TabStop = False
        Me.GcButtonRecord.Text = "もんだいをきろくする"
        Me.GcButtonRecord.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonRecord.UseVisualStyleBackColor = True
        Me.GcButtonRecord.Visible = False
        '
        'MemoLabel4
        '
        Me.MemoLabel4.BackColor = System.Drawing.Color.White
        Me.MemoLabel4.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MemoLabel4.Location = New System.Drawing.Point(779, 311)
        Me.MemoLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.MemoLabel4.Name = "GcLM4"
        Me.MemoLabel4.Size = New System.Drawing.Size(84, 15)
        Me.MemoLabel4.TabIndex = 1243
        Me.MemoLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MemoLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcShapeHome.TabIndex = 1242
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
        Me.GcButtonCalculatorDel.TabIndex = 1241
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
        Me.GcButtonDecide.TabIndex = 1240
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
        Me.GcButtonCalculator.TabIndex = 1239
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
        Me.GcButtonCalculator9.TabIndex = 1238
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
        Me.GcButtonCalculator8.TabIndex = 1237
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
        Me.GcButtonCalculator7.TabIndex = 1236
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
        Me.GcButtonCalculator6.TabIndex = 1235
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
        Me.GcButtonCalculator5.TabIndex = 1234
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
        Me.GcButtonCalculator4.TabIndex = 1233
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
        Me.GcButtonCalculator3.TabIndex = 1232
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
        Me.GcButtonCalculator2.TabIndex = 1231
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
        Me.GcButtonCalculator1.TabIndex = 1230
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
        Me.GcButtonCalculatorPoint.TabIndex = 1229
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
        Me.GcButtonCalculator0.TabIndex = 1228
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
        Me.GcButtonCalculatorMminus.TabIndex = 1227
        Me.GcButtonCalculatorMminus.TabStop = False
        Me.GcButtonCalculatorMminus.Text = "-"
        Me.GcButtonCalculatorMminus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorMminus.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorMminus.Visible = False
        '
        'CounterLabel3
        '
        Me.CounterLabel3.BackColor = System.Drawing.Color.Red
        Me.CounterLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CounterLabel3.ForeColor = System.Drawing.Color.White
        Me.CounterLabel3.Location = New System.Drawing.Point(712, 275)
        Me.CounterLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.CounterLabel3.Name = "GcLC3"
        Me.CounterLabel3.Size = New System.Drawing.Size(45, 18)
        Me.CounterLabel3.TabIndex = 1225
        Me.CounterLabel3.Text = "クリア"
        Me.CounterLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CounterLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.CounterLabel3.Visible = False
        '
        'CounterLabel2
        '
        Me.CounterLabel2.BackColor = System.Drawing.Color.Red
        Me.CounterLabel2.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CounterLabel2.ForeColor = System.Drawing.Color.White
        Me.CounterLabel2.Location = New System.Drawing.Point(712, 230)
        Me.CounterLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.CounterLabel2.Name = "GcLC2"
        Me.CounterLabel2.Size = New System.Drawing.Size(45, 18)
        Me.CounterLabel2.TabIndex = 1224
        Me.CounterLabel2.Text = "クリア"
        Me.CounterLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CounterLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.CounterLabel2.Visible = False
        '
        'CounterLabel1
        '
        Me.CounterLabel1.BackColor = System.Drawing.Color.Red
        Me.CounterLabel1.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CounterLabel1.ForeColor = System.Drawing.Color.White
        Me.CounterLabel1.Location = New System.Drawing.Point(712, 185)
        Me.CounterLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.CounterLabel1.Name = "GcLC1"
        Me.CounterLabel1.Size = New System.Drawing.Size(45, 18)
        Me.CounterLabel1.TabIndex = 1223
        Me.CounterLabel1.Text = "クリア"
        Me.CounterLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CounterLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.CounterLabel1.Visible = False
        '
        'MemoLabel3
        '
        Me.MemoLabel3.BackColor = System.Drawing.Color.White
        Me.MemoLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MemoLabel3.Location = New System.Drawing.Point(688, 311)
        Me.MemoLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.MemoLabel3.Name = "GcLM3"
        Me.MemoLabel3.Size = New System.Drawing.Size(84, 15)
        Me.MemoLabel3.TabIndex = 1222
        Me.MemoLabel3.Text = "さいこうタイム"
        Me.MemoLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MemoLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLline4.TabIndex = 1221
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
        Me.GcLline3.TabIndex = 1220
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
        Me.GcLline2.TabIndex = 1219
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
        Me.GcLline1.TabIndex = 1218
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
        Me.OutputPicture3.TabIndex = 1217
        Me.OutputPicture3.TabStop = False
        '
        'OutputPicture2
        '
        Me.OutputPicture2.Image = My.Resources.Resources.王冠小_銀
        Me.OutputPicture2.Location = New System.Drawing.Point(680, 223)
        Me.OutputPicture2.Name = "PicOu2"
        Me.OutputPicture2.Size = New System.Drawing.Size(30, 30)
        Me.OutputPicture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OutputPicture2.TabIndex = 1216
        Me.OutputPicture2.TabStop = False
        '
        'OutputPicture1
        '
        Me.OutputPicture1.Image = My.Resources.Resources.王冠小_金
        Me.OutputPicture1.Location = New System.Drawing.Point(680, 178)
        Me.OutputPicture1.Name = "PicOu1"
        Me.OutputPicture1.Size = New System.Drawing.Size(30, 30)
        Me.OutputPicture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OutputPicture1.TabIndex = 1215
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
        Me.GcLBTime.TabIndex = 1214
        Me.GcLBTime.Text = "0.00秒"
        Me.GcLBTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLTime3.TabIndex = 1213
        Me.GcLTime3.Text = "0.00秒"
        Me.GcLTime3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLTime2.TabIndex = 1212
        Me.GcLTime2.Text = "0.00秒"
        Me.GcLTime2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLTime1.TabIndex = 1211
        Me.GcLTime1.Text = "0.00秒"
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MemoLabel2
        '
        Me.MemoLabel2.BackColor = System.Drawing.Color.White
        Me.MemoLabel2.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MemoLabel2.Location = New System.Drawing.Point(674, 151)
        Me.MemoLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.MemoLabel2.Name = "GcLM2"
        Me.MemoLabel2.Size = New System.Drawing.Size(189, 20)
        Me.MemoLabel2.TabIndex = 1210
        Me.MemoLabel2.Text = "かくとくをめざそう"
        Me.MemoLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MemoLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MemoLabel1
        '
        Me.MemoLabel1.BackColor = System.Drawing.Color.White
        Me.MemoLabel1.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MemoLabel1.Location = New System.Drawing.Point(674, 132)
        Me.MemoLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.MemoLabel1.Name = "GcLM1"
        Me.MemoLabel1.Size = New System.Drawing.Size(189, 20)
        Me.MemoLabel1.TabIndex = 1209
        Me.MemoLabel1.Text = "きんのおうかん"
        Me.MemoLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MemoLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'WrongLabel
        '
        Me.WrongLabel.BackColor = System.Drawing.Color.White
        Me.WrongLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WrongLabel.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WrongLabel.Location = New System.Drawing.Point(670, 125)
        Me.WrongLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.WrongLabel.Name = "GcLW"
        Me.WrongLabel.Size = New System.Drawing.Size(200, 240)
        Me.WrongLabel.TabIndex = 1208
        Me.WrongLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.WrongLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel99
        '
        Me.CellLabel99.BackColor = System.Drawing.Color.White
        Me.CellLabel99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel99.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel99.Location = New System.Drawing.Point(585, 386)
        Me.CellLabel99.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel99.Name = "GcL99"
        Me.CellLabel99.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel99.TabIndex = 1207
        Me.CellLabel99.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel99.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel98
        '
        Me.CellLabel98.BackColor = System.Drawing.Color.White
        Me.CellLabel98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel98.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel98.Location = New System.Drawing.Point(556, 386)
        Me.CellLabel98.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel98.Name = "GcL98"
        Me.CellLabel98.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel98.TabIndex = 1206
        Me.CellLabel98.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel98.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel97
        '
        Me.CellLabel97.BackColor = System.Drawing.Color.White
        Me.CellLabel97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel97.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel97.Location = New System.Drawing.Point(527, 386)
        Me.CellLabel97.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel97.Name = "GcL97"
        Me.CellLabel97.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel97.TabIndex = 1205
        Me.CellLabel97.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel97.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel96
        '
        Me.CellLabel96.BackColor = System.Drawing.Color.White
        Me.CellLabel96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel96.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel96.Location = New System.Drawing.Point(498, 386)
        Me.CellLabel96.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel96.Name = "GcL96"
        Me.CellLabel96.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel96.TabIndex = 1204
        Me.CellLabel96.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel96.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel95
        '
        Me.CellLabel95.BackColor = System.Drawing.Color.White
        Me.CellLabel95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel95.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel95.Location = New System.Drawing.Point(469, 386)
        Me.CellLabel95.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel95.Name = "GcL95"
        Me.CellLabel95.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel95.TabIndex = 1203
        Me.CellLabel95.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel95.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel94
        '
        Me.CellLabel94.BackColor = System.Drawing.Color.White
        Me.CellLabel94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel94.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel94.Location = New System.Drawing.Point(440, 386)
        Me.CellLabel94.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel94.Name = "GcL94"
        Me.CellLabel94.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel94.TabIndex = 1202
        Me.CellLabel94.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel94.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel93
        '
        Me.CellLabel93.BackColor = System.Drawing.Color.White
        Me.CellLabel93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel93.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel93.Location = New System.Drawing.Point(411, 386)
        Me.CellLabel93.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel93.Name = "GcL93"
        Me.CellLabel93.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel93.TabIndex = 1201
        Me.CellLabel93.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel93.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel92
        '
        Me.CellLabel92.BackColor = System.Drawing.Color.White
        Me.CellLabel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel92.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel92.Location = New System.Drawing.Point(382, 386)
        Me.CellLabel92.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel92.Name = "GcL92"
        Me.CellLabel92.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel92.TabIndex = 1200
        Me.CellLabel92.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel92.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel91
        '
        Me.CellLabel91.BackColor = System.Drawing.Color.White
        Me.CellLabel91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel91.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel91.Location = New System.Drawing.Point(353, 386)
        Me.CellLabel91.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel91.Name = "GcL91"
        Me.CellLabel91.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel91.TabIndex = 1199
        Me.CellLabel91.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel91.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'LabelL9
        '
        Me.LabelL9.BackColor = System.Drawing.Color.White
        Me.LabelL9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelL9.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelL9.Location = New System.Drawing.Point(324, 386)
        Me.LabelL9.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelL9.Name = "GcLL9"
        Me.LabelL9.Size = New System.Drawing.Size(30, 30)
        Me.LabelL9.TabIndex = 1198
        Me.LabelL9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LabelL9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel89
        '
        Me.CellLabel89.BackColor = System.Drawing.Color.White
        Me.CellLabel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel89.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel89.Location = New System.Drawing.Point(585, 357)
        Me.CellLabel89.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel89.Name = "GcL89"
        Me.CellLabel89.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel89.TabIndex = 1197
        Me.CellLabel89.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel89.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel88
        '
        Me.CellLabel88.BackColor = System.Drawing.Color.White
        Me.CellLabel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel88.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel88.Location = New System.Drawing.Point(556, 357)
        Me.CellLabel88.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel88.Name = "GcL88"
        Me.CellLabel88.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel88.TabIndex = 1196
        Me.CellLabel88.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel88.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel87
        '
        Me.CellLabel87.BackColor = System.Drawing.Color.White
        Me.CellLabel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel87.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel87.Location = New System.Drawing.Point(527, 357)
        Me.CellLabel87.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel87.Name = "GcL87"
        Me.CellLabel87.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel87.TabIndex = 1195
        Me.CellLabel87.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel87.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel86
        '
        Me.CellLabel86.BackColor = System.Drawing.Color.White
        Me.CellLabel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel86.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel86.Location = New System.Drawing.Point(498, 357)
        Me.CellLabel86.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel86.Name = "GcL86"
        Me.CellLabel86.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel86.TabIndex = 1194
        Me.CellLabel86.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel86.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel85
        '
        Me.CellLabel85.BackColor = System.Drawing.Color.White
        Me.CellLabel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel85.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel85.Location = New System.Drawing.Point(469, 357)
        Me.CellLabel85.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel85.Name = "GcL85"
        Me.CellLabel85.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel85.TabIndex = 1193
        Me.CellLabel85.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel85.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel84
        '
        Me.CellLabel84.BackColor = System.Drawing.Color.White
        Me.CellLabel84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel84.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel84.Location = New System.Drawing.Point(440, 357)
        Me.CellLabel84.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel84.Name = "GcL84"
        Me.CellLabel84.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel84.TabIndex = 1192
        Me.CellLabel84.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel84.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel83
        '
        Me.CellLabel83.BackColor = System.Drawing.Color.White
        Me.CellLabel83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel83.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel83.Location = New System.Drawing.Point(411, 357)
        Me.CellLabel83.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel83.Name = "GcL83"
        Me.CellLabel83.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel83.TabIndex = 1191
        Me.CellLabel83.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel83.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel82
        '
        Me.CellLabel82.BackColor = System.Drawing.Color.White
        Me.CellLabel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel82.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel82.Location = New System.Drawing.Point(382, 357)
        Me.CellLabel82.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel82.Name = "GcL82"
        Me.CellLabel82.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel82.TabIndex = 1190
        Me.CellLabel82.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel82.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel81
        '
        Me.CellLabel81.BackColor = System.Drawing.Color.White
        Me.CellLabel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel81.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel81.Location = New System.Drawing.Point(353, 357)
        Me.CellLabel81.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel81.Name = "GcL81"
        Me.CellLabel81.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel81.TabIndex = 1189
        Me.CellLabel81.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel81.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'LabelL8
        '
        Me.LabelL8.BackColor = System.Drawing.Color.White
        Me.LabelL8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelL8.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelL8.Location = New System.Drawing.Point(324, 357)
        Me.LabelL8.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelL8.Name = "GcLL8"
        Me.LabelL8.Size = New System.Drawing.Size(30, 30)
        Me.LabelL8.TabIndex = 1188
        Me.LabelL8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LabelL8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel79
        '
        Me.CellLabel79.BackColor = System.Drawing.Color.White
        Me.CellLabel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel79.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel79.Location = New System.Drawing.Point(585, 328)
        Me.CellLabel79.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel79.Name = "GcL79"
        Me.CellLabel79.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel79.TabIndex = 1187
        Me.CellLabel79.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel79.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel78
        '
        Me.CellLabel78.BackColor = System.Drawing.Color.White
        Me.CellLabel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel78.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel78.Location = New System.Drawing.Point(556, 328)
        Me.CellLabel78.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel78.Name = "GcL78"
        Me.CellLabel78.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel78.TabIndex = 1186
        Me.CellLabel78.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel78.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CellLabel77
        '
        Me.CellLabel77.BackColor = System.Drawing.Color.White
        Me.CellLabel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel77.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.CellLabel77.Location = New System.Drawing.Point(527, 328)
        Me.CellLabel77.Margin = New System.Windows.Forms.Padding(0)
        Me.CellLabel77.Name = "GcL77"
        Me.CellLabel77.Size = New System.Drawing.Size(30, 30)
        Me.CellLabel77.TabIndex = 1185
        Me.CellLabel77.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CellLabel77.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.White
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(498, 328)
        Me.Label76.Margin = New System.Windows.Forms.Padding(0)
        Me.Label76.Name = "GcL76"
        Me.Label76.Size = New System.Drawing.Size(30, 30)
        Me.Label76.TabIndex = 1184
        Me.Label76.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label76.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.White
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(469, 328)
        Me.Label75.Margin = New System.Windows.Forms.Padding(0)
        Me.Label75.Name = "GcL75"
        Me.Label75.Size = New System.Drawing.Size(30, 30)
        Me.Label75.TabIndex = 1183
        Me.Label75.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label75.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.White
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(440, 328)
        Me.Label74.Margin = New System.Windows.Forms.Padding(0)
        Me.Label74.Name = "GcL74"
        Me.Label74.Size = New System.Drawing.Size(30, 30)
        Me.Label74.TabIndex = 1182
        Me.Label74.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label74.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(411, 328)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0)
        Me.Label73.Name = "GcL73"
        Me.Label73.Size = New System.Drawing.Size(30, 30)
        Me.Label73.TabIndex = 1181
        Me.Label73.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label73.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.White
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(382, 328)
        Me.Label72.Margin = New System.Windows.Forms.Padding(0)
        Me.Label72.Name = "GcL72"
        Me.Label72.Size = New System.Drawing.Size(30, 30)
        Me.Label72.TabIndex = 1180
        Me.Label72.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label72.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.White
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(353, 328)
        Me.Label71.Margin = New System.Windows.Forms.Padding(0)
        Me.Label71.Name = "GcL71"
        Me.Label71.Size = New System.Drawing.Size(30, 30)
        Me.Label71.TabIndex = 1179
        Me.Label71.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label71.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SecondaryLabel7
        '
        Me.SecondaryLabel7.BackColor = System.Drawing.Color.White
        Me.SecondaryLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondaryLabel7.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SecondaryLabel7.Location = New System.Drawing.Point(324, 328)
        Me.SecondaryLabel7.Margin = New System.Windows.Forms.Padding(0)
        Me.SecondaryLabel7.Name = "GcLL7"
        Me.SecondaryLabel7.Size = New System.Drawing.Size(30, 30)
        Me.SecondaryLabel7.TabIndex = 1178
        Me.SecondaryLabel7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SecondaryLabel7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.White
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(585, 299)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "GcL69"
        Me.Label69.Size = New System.Drawing.Size(30, 30)
        Me.Label69.TabIndex = 1177
        Me.Label69.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label69.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(556, 299)
        Me.Label68.Margin = New System.Windows.Forms.Padding(0)
        Me.Label68.Name = "GcL68"
        Me.Label68.Size = New System.Drawing.Size(30, 30)
        Me.Label68.TabIndex = 1176
        Me.Label68.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label68.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(527, 299)
        Me.Label67.Margin = New System.Windows.Forms.Padding(0)
        Me.Label67.Name = "GcL67"
        Me.Label67.Size = New System.Drawing.Size(30, 30)
        Me.Label67.TabIndex = 1175
        Me.Label67.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label67.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(498, 299)
        Me.Label66.Margin = New System.Windows.Forms.Padding(0)
        Me.Label66.Name = "GcL66"
        Me.Label66.Size = New System.Drawing.Size(30, 30)
        Me.Label66.TabIndex = 1174
        Me.Label66.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label66.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.White
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(469, 299)
        Me.Label65.Margin = New System.Windows.Forms.Padding(0)
        Me.Label65.Name = "GcL65"
        Me.Label65.Size = New System.Drawing.Size(30, 30)
        Me.Label65.TabIndex = 1173
        Me.Label65.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label65.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(440, 299)
        Me.Label64.Margin = New System.Windows.Forms.Padding(0)
        Me.Label64.Name = "GcL64"
        Me.Label64.Size = New System.Drawing.Size(30, 30)
        Me.Label64.TabIndex = 1172
        Me.Label64.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label64.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(411, 299)
        Me.Label63.Margin = New System.Windows.Forms.Padding(0)
        Me.Label63.Name = "GcL63"
        Me.Label63.Size = New System.Drawing.Size(30, 30)
        Me.Label63.TabIndex = 1171
        Me.Label63.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label63.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(382, 299)
        Me.Label62.Margin = New System.Windows.Forms.Padding(0)
        Me.Label62.Name = "GcL62"
        Me.Label62.Size = New System.Drawing.Size(30, 30)
        Me.Label62.TabIndex = 1170
        Me.Label62.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label62.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(353, 299)
        Me.Label61.Margin = New System.Windows.Forms.Padding(0)
        Me.Label61.Name = "GcL61"
        Me.Label61.Size = New System.Drawing.Size(30, 30)
        Me.Label61.TabIndex = 1169
        Me.Label61.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label61.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SecondaryLabel6
        '
        Me.SecondaryLabel6.BackColor = System.Drawing.Color.White
        Me.SecondaryLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondaryLabel6.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SecondaryLabel6.Location = New System.Drawing.Point(324, 299)
        Me.SecondaryLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.SecondaryLabel6.Name = "GcLL6"
        Me.SecondaryLabel6.Size = New System.Drawing.Size(30, 30)
        Me.SecondaryLabel6.TabIndex = 1168
        Me.SecondaryLabel6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SecondaryLabel6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(585, 270)
        Me.Label59.Margin = New System.Windows.Forms.Padding(0)
        Me.Label59.Name = "GcL59"
        Me.Label59.Size = New System.Drawing.Size(30, 30)
        Me.Label59.TabIndex = 1167
        Me.Label59.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label59.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(556, 270)
        Me.Label58.Margin = New System.Windows.Forms.Padding(0)
        Me.Label58.Name = "GcL58"
        Me.Label58.Size = New System.Drawing.Size(30, 30)
        Me.Label58.TabIndex = 1166
        Me.Label58.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label58.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(527, 270)
        Me.Label57.Margin = New System.Windows.Forms.Padding(0)
        Me.Label57.Name = "GcL57"
        Me.Label57.Size = New System.Drawing.Size(30, 30)
        Me.Label57.TabIndex = 1165
        Me.Label57.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label57.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(498, 270)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "GcL56"
        Me.Label56.Size = New System.Drawing.Size(30, 30)
        Me.Label56.TabIndex = 1164
        Me.Label56.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label56.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(469, 270)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0)
        Me.Label55.Name = "GcL55"
        Me.Label55.Size = New System.Drawing.Size(30, 30)
        Me.Label55.TabIndex = 1163
        Me.Label55.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label55.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(440, 270)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "GcL54"
        Me.Label54.Size = New System.Drawing.Size(30, 30)
        Me.Label54.TabIndex = 1162
        Me.Label54.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label54.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(411, 270)
        Me.Label53.Margin = New System.Windows.Forms.Padding(0)
        Me.Label53.Name = "GcL53"
        Me.Label53.Size = New System.Drawing.Size(30, 30)
        Me.Label53.TabIndex = 1161
        Me.Label53.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label53.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(382, 270)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "GcL52"
        Me.Label52.Size = New System.Drawing.Size(30, 30)
        Me.Label52.TabIndex = 1160
        Me.Label52.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label52.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(353, 270)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "GcL51"
        Me.Label51.Size = New System.Drawing.Size(30, 30)
        Me.Label51.TabIndex = 1159
        Me.Label51.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label51.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SecondaryLabel5
        '
        Me.SecondaryLabel5.BackColor = System.Drawing.Color.White
        Me.SecondaryLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondaryLabel5.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SecondaryLabel5.Location = New System.Drawing.Point(324, 270)
        Me.SecondaryLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.SecondaryLabel5.Name = "GcLL5"
        Me.SecondaryLabel5.Size = New System.Drawing.Size(30, 30)
        Me.SecondaryLabel5.TabIndex = 1158
        Me.SecondaryLabel5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SecondaryLabel5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(585, 241)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "GcL49"
        Me.Label49.Size = New System.Drawing.Size(30, 30)
        Me.Label49.TabIndex = 1157
        Me.Label49.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label49.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(556, 241)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "GcL48"
        Me.Label48.Size = New System.Drawing.Size(30, 30)
        Me.Label48.TabIndex = 1156
        Me.Label48.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label48.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(527, 241)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "GcL47"
        Me.Label47.Size = New System.Drawing.Size(30, 30)
        Me.Label47.TabIndex = 1155
        Me.Label47.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label47.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(498, 241)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label46.Name = "GcL46"
        Me.Label46.Size = New System.Drawing.Size(30, 30)
        Me.Label46.TabIndex = 1154
        Me.Label46.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label46.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(469, 241)
        Me.Label45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label45.Name = "GcL45"
        Me.Label45.Size = New System.Drawing.Size(30, 30)
        Me.Label45.TabIndex = 1153
        Me.Label45.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label45.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(440, 241)
        Me.Label44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label44.Name = "GcL44"
        Me.Label44.Size = New System.Drawing.Size(30, 30)
        Me.Label44.TabIndex = 1152
        Me.Label44.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label44.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(411, 241)
        Me.Label43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label43.Name = "GcL43"
        Me.Label43.Size = New System.Drawing.Size(30, 30)
        Me.Label43.TabIndex = 1151
        Me.Label43.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label43.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(382, 241)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "GcL42"
        Me.Label42.Size = New System.Drawing.Size(30, 30)
        Me.Label42.TabIndex = 1150
        Me.Label42.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label42.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(353, 241)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "GcL41"
        Me.Label41.Size = New System.Drawing.Size(30, 30)
        Me.Label41.TabIndex = 1149
        Me.Label41.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label41.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SecondaryLabel4
        '
        Me.SecondaryLabel4.BackColor = System.Drawing.Color.White
        Me.SecondaryLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondaryLabel4.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SecondaryLabel4.Location = New System.Drawing.Point(324, 241)
        Me.SecondaryLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.SecondaryLabel4.Name = "GcLL4"
        Me.SecondaryLabel4.Size = New System.Drawing.Size(30, 30)
        Me.SecondaryLabel4.TabIndex = 1148
        Me.SecondaryLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SecondaryLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(585, 212)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "GcL39"
        Me.Label39.Size = New System.Drawing.Size(30, 30)
        Me.Label39.TabIndex = 1147
        Me.Label39.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label39.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(556, 212)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "GcL38"
        Me.Label38.Size = New System.Drawing.Size(30, 30)
        Me.Label38.TabIndex = 1146
        Me.Label38.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label38.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(527, 212)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "GcL37"
        Me.Label37.Size = New System.Drawing.Size(30, 30)
        Me.Label37.TabIndex = 1145
        Me.Label37.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label37.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(498, 212)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "GcL36"
        Me.Label36.Size = New System.Drawing.Size(30, 30)
        Me.Label36.TabIndex = 1144
        Me.Label36.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label36.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(469, 212)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "GcL35"
        Me.Label35.Size = New System.Drawing.Size(30, 30)
        Me.Label35.TabIndex = 1143
        Me.Label35.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label35.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(440, 212)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "GcL34"
        Me.Label34.Size = New System.Drawing.Size(30, 30)
        Me.Label34.TabIndex = 1142
        Me.Label34.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label34.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(411, 212)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "GcL33"
        Me.Label33.Size = New System.Drawing.Size(30, 30)
        Me.Label33.TabIndex = 1141
        Me.Label33.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label33.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(382, 212)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "GcL32"
        Me.Label32.Size = New System.Drawing.Size(30, 30)
        Me.Label32.TabIndex = 1140
        Me.Label32.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label32.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(353, 212)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "GcL31"
        Me.Label31.Size = New System.Drawing.Size(30, 30)
        Me.Label31.TabIndex = 1139
        Me.Label31.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label31.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SecondaryLabel3
        '
        Me.SecondaryLabel3.BackColor = System.Drawing.Color.White
        Me.SecondaryLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondaryLabel3.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SecondaryLabel3.Location = New System.Drawing.Point(324, 212)
        Me.SecondaryLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.SecondaryLabel3.Name = "GcLL3"
        Me.SecondaryLabel3.Size = New System.Drawing.Size(30, 30)
        Me.SecondaryLabel3.TabIndex = 1138
        Me.SecondaryLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SecondaryLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(585, 183)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "GcL29"
        Me.Label29.Size = New System.Drawing.Size(30, 30)
        Me.Label29.TabIndex = 1137
        Me.Label29.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label29.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(556, 183)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "GcL28"
        Me.Label28.Size = New System.Drawing.Size(30, 30)
        Me.Label28.TabIndex = 1136
        Me.Label28.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label28.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(527, 183)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "GcL27"
        Me.Label27.Size = New System.Drawing.Size(30, 30)
        Me.Label27.TabIndex = 1135
        Me.Label27.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label27.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(498, 183)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "GcL26"
        Me.Label26.Size = New System.Drawing.Size(30, 30)
        Me.Label26.TabIndex = 1134
        Me.Label26.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label26.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(469, 183)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "GcL25"
        Me.Label25.Size = New System.Drawing.Size(30, 30)
        Me.Label25.TabIndex = 1133
        Me.Label25.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label25.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(440, 183)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "GcL24"
        Me.Label24.Size = New System.Drawing.Size(30, 30)
        Me.Label24.TabIndex = 1132
        Me.Label24.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label24.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(411, 183)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "GcL23"
        Me.Label23.Size = New System.Drawing.Size(30, 30)
        Me.Label23.TabIndex = 1131
        Me.Label23.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label23.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(382, 183)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "GcL22"
        Me.Label22.Size = New System.Drawing.Size(30, 30)
        Me.Label22.TabIndex = 1130
        Me.Label22.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label22.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(353, 183)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "GcL21"
        Me.Label21.Size = New System.Drawing.Size(30, 30)
        Me.Label21.TabIndex = 1129
        Me.Label21.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label21.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SecondaryLabel2
        '
        Me.SecondaryLabel2.BackColor = System.Drawing.Color.White
        Me.SecondaryLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondaryLabel2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SecondaryLabel2.Location = New System.Drawing.Point(324, 183)
        Me.SecondaryLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.SecondaryLabel2.Name = "GcLL2"
        Me.SecondaryLabel2.Size = New System.Drawing.Size(30, 30)
        Me.SecondaryLabel2.TabIndex = 1128
        Me.SecondaryLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SecondaryLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(585, 154)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "GcL19"
        Me.Label19.Size = New System.Drawing.Size(30, 30)
        Me.Label19.TabIndex = 1127
        Me.Label19.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label19.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(556, 154)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "GcL18"
        Me.Label18.Size = New System.Drawing.Size(30, 30)
        Me.Label18.TabIndex = 1126
        Me.Label18.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label18.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(527, 154)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "GcL17"
        Me.Label17.Size = New System.Drawing.Size(30, 30)
        Me.Label17.TabIndex = 1125
        Me.Label17.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label17.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(498, 154)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "GcL16"
        Me.Label16.Size = New System.Drawing.Size(30, 30)
        Me.Label16.TabIndex = 1124
        Me.Label16.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label16.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(469, 154)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "GcL15"
        Me.Label15.Size = New System.Drawing.Size(30, 30)
        Me.Label15.TabIndex = 1123
        Me.Label15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TextLabel9
        '
        Me.TextLabel9.BackColor = System.Drawing.Color.White
        Me.TextLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextLabel9.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TextLabel9.Location = New System.Drawing.Point(585, 125)
        Me.TextLabel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TextLabel9.Name = "GcLT9"
        Me.TextLabel9.Size = New System.Drawing.Size(30, 30)
        Me.TextLabel9.TabIndex = 1122
        Me.TextLabel9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TextLabel9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TextLabel8
        '
        Me.TextLabel8.BackColor = System.Drawing.Color.White
        Me.TextLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextLabel8.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TextLabel8.Location = New System.Drawing.Point(556, 125)
        Me.TextLabel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TextLabel8.Name = "GcLT8"
        Me.TextLabel8.Size = New System.Drawing.Size(30, 30)
        Me.TextLabel8.TabIndex = 1121
        Me.TextLabel8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TextLabel8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TextLabel7
        '
        Me.TextLabel7.BackColor = System.Drawing.Color.White
        Me.TextLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextLabel7.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TextLabel7.Location = New System.Drawing.Point(527, 125)
        Me.TextLabel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TextLabel7.Name = "GcLT7"
        Me.TextLabel7.Size = New System.Drawing.Size(30, 30)
        Me.TextLabel7.TabIndex = 1120
        Me.TextLabel7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TextLabel7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TextLabel6
        '
        Me.TextLabel6.BackColor = System.Drawing.Color.White
        Me.TextLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextLabel6.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TextLabel6.Location = New System.Drawing.Point(498, 125)
        Me.TextLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TextLabel6.Name = "GcLT6"
        Me.TextLabel6.Size = New System.Drawing.Size(30, 30)
        Me.TextLabel6.TabIndex = 1119
        Me.TextLabel6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TextLabel6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TextLabel5
        '
        Me.TextLabel5.BackColor = System.Drawing.Color.White
        Me.TextLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextLabel5.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TextLabel5.Location = New System.Drawing.Point(469, 125)
        Me.TextLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TextLabel5.Name = "GcLT5"
        Me.TextLabel5.Size = New System.Drawing.Size(30, 30)
        Me.TextLabel5.TabIndex = 1118
        Me.TextLabel5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TextLabel5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLTime
        '
        Me.GcLTime.BackColor = System.Drawing.Color.White
        Me.GcLTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime.Location = New System.Drawing.Point(475, 484)
        Me.GcLTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime.Name = "GcLTime"
        Me.GcLTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime.TabIndex = 1115
        Me.GcLTime.Text = "0.00秒"
        Me.GcLTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLabel2.TabIndex = 1114
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(440, 154)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "GcL14"
        Me.Label14.Size = New System.Drawing.Size(30, 30)
        Me.Label14.TabIndex = 1113
        Me.Label14.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label14.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(411, 154)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "GcL13"
        Me.Label13.Size = New System.Drawing.Size(30, 30)
        Me.Label13.TabIndex = 1112
        Me.Label13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(382, 154)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "GcL12"
        Me.Label12.Size = New System.Drawing.Size(30, 30)
        Me.Label12.TabIndex = 1111
        Me.Label12.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label12.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(353, 154)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "GcL11"
        Me.Label11.Size = New System.Drawing.Size(30, 30)
        Me.Label11.TabIndex = 1110
        Me.Label11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'SecondaryLabel1
        '
        Me.SecondaryLabel1.BackColor = System.Drawing.Color.White
        Me.SecondaryLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondaryLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.SecondaryLabel1.Location = New System.Drawing.Point(324, 154)
        Me.SecondaryLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.SecondaryLabel1.Name = "GcLL1"
        Me.SecondaryLabel1.Size = New System.Drawing.Size(30, 30)
        Me.SecondaryLabel1.TabIndex = 1109
        Me.SecondaryLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.SecondaryLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TextLabel4
        '
        Me.TextLabel4.BackColor = System.Drawing.Color.White
        Me.TextLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextLabel4.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TextLabel4.Location = New System.Drawing.Point(440, 125)
        Me.TextLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TextLabel4.Name = "GcLT4"
        Me.TextLabel4.Size = New System.Drawing.Size(30, 30)
        Me.TextLabel4.TabIndex = 1108
        Me.TextLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TextLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TextLabel3
        '
        Me.TextLabel3.BackColor = System.Drawing.Color.White
        Me.TextLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextLabel3.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TextLabel3.Location = New System.Drawing.Point(411, 125)
        Me.TextLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TextLabel3.Name = "GcLT3"
        Me.TextLabel3.Size = New System.Drawing.Size(30, 30)
        Me.TextLabel3.TabIndex = 1107
        Me.TextLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TextLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TextLabel2
        '
        Me.TextLabel2.BackColor = System.Drawing.Color.White
        Me.TextLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextLabel2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TextLabel2.Location = New System.Drawing.Point(382, 125)
        Me.TextLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TextLabel2.Name = "GcLT2"
        Me.TextLabel2.Size = New System.Drawing.Size(30, 30)
        Me.TextLabel2.TabIndex = 1106
        Me.TextLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TextLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TextLabel1
        '
        Me.TextLabel1.BackColor = System.Drawing.Color.White
        Me.TextLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TextLabel1.Location = New System.Drawing.Point(353, 125)
        Me.TextLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextLabel1.Name = "GcLT1"
        Me.TextLabel1.Size = New System.Drawing.Size(30, 30)
        Me.TextLabel1.TabIndex = 1105
        Me.TextLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TextLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLabel1.TabIndex = 1104
        Me.GcLabel1.Text = "×"
        Me.GcLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 53)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 1101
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
        Me.GcButtonEnd.TabIndex = 1102
        Me.GcButtonEnd.TabStop = False
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = True
        '
        'GcNum
        '
        Me.GcNum.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNum.Fields.IntegerPart.MinDigits = 1
        Me.GcNum.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GcNum.HideSelection = False
        Me.GcNum.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.GcNum.Location = New System.Drawing.Point(346, 356)
        Me.GcNum.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.GcNum.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GcNum.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.GcNum.Name = "GcNum"
        Me.GcShortcut1.SetShortcuts(Me.GcNum, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.Subtract, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.GcNum, Me.GcNum, Me.GcNum, Me.GcNum}, New String() {"ShortcutClear", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.GcNum.ShowRecommendedValue = True
        Me.GcNum.Size = New System.Drawing.Size(200, 40)
        Me.GcNum.TabIndex = 1226
        Me.GcNum.Visible = False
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
        Me.GcButtonStartB.TabIndex = 1103
        Me.GcButtonStartB.TabStop = False
        Me.GcButtonStartB.Text = "はじめる"
        Me.GcButtonStartB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonStartB.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'GcLabel
        '
        Me.GcLabel.BackColor = System.Drawing.Color.White
        Me.GcLabel.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel.Location = New System.Drawing.Point(0, 101)
        Me.GcLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel.Name = "GcLabel"
        Me.GcLabel.Size = New System.Drawing.Size(960, 20)
        Me.GcLabel.TabIndex = 1246
        Me.GcLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLabelLv
        '
        Me.GcLabelLv.Font = New System.Drawing.Font("メイリオ", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelLv.Location = New System.Drawing.Point(82, 22)
        Me.GcLabelLv.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelLv.Name = "GcLabelLv"
        Me.GcLabelLv.Size = New System.Drawing.Size(190, 22)
        Me.GcLabelLv.TabIndex = 1247
        Me.GcLabelLv.Text = "そろばんのきほん　れべる１1"
        Me.GcLabelLv.TextHAlign = GrapeCity.Win.Common.TextHAlign.Near
        Me.GcLabelLv.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcButtonAgainB.TabIndex = 1248
        Me.GcButtonAgainB.TabStop = False
        Me.GcButtonAgainB.Text = "もういちど"
        Me.GcButtonAgainB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainB.UseVisualStyleBackColor = True
        Me.GcButtonAgainB.Visible = False
        '
        'PicOu
        '
        Me.PicOu.Image = My.Resources.Resources.王冠大_金
        Me.PicOu.Location = New System.Drawing.Point(418, 237)
        Me.PicOu.Name = "PicOu"
        Me.PicOu.Size = New System.Drawing.Size(125, 125)
        Me.PicOu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu.TabIndex = 1249
        Me.PicOu.TabStop = False
        Me.PicOu.Visible = False
        '
        'GcLabelMsg2
        '
        Me.GcLabelMsg2.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelMsg2.Location = New System.Drawing.Point(231, 185)
        Me.GcLabelMsg2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMsg2.Name = "GcLabelMsg2"
        Me.GcLabelMsg2.Size = New System.Drawing.Size(499, 40)
        Me.GcLabelMsg2.TabIndex = 1251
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
        Me.GcLabelMsg1.TabIndex = 1250
        Me.GcLabelMsg1.Text = "レベル１をクリアしました"
        Me.GcLabelMsg1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMsg1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelMsg1.Visible = False
        '
        'f演習九九ます計算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.PicOu)
        Me.Controls.Add(Me.GcLabelMsg2)
        Me.Controls.Add(Me.GcLabelMsg1)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcLabelLv)
        Me.Controls.Add(Me.GcLabel)
        Me.Controls.Add(Me.GcButtonPlayback)
        Me.Controls.Add(Me.GcButtonRecord)
        Me.Controls.Add(Me.MemoLabel4)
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
        Me.Controls.Add(Me.CounterLabel3)
        Me.Controls.Add(Me.CounterLabel2)
        Me.Controls.Add(Me.CounterLabel1)
        Me.Controls.Add(Me.MemoLabel3)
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
        Me.Controls.Add(Me.MemoLabel2)
        Me.Controls.Add(Me.MemoLabel1)
        Me.Controls.Add(Me.WrongLabel)
        Me.Controls.Add(Me.CellLabel99)
        Me.Controls.Add(Me.CellLabel98)
        Me.Controls.Add(Me.CellLabel97)
        Me.Controls.Add(Me.CellLabel96)
        Me.Controls.Add(Me.CellLabel95)
        Me.Controls.Add(Me.CellLabel94)
        Me.Controls.Add(Me.CellLabel93)
        Me.Controls.Add(Me.CellLabel92)
        Me.Controls.Add(Me.CellLabel91)
        Me.Controls.Add(Me.LabelL9)
        Me.Controls.Add(Me.CellLabel89)
        Me.Controls.Add(Me.CellLabel88)
        Me.Controls.Add(Me.CellLabel87)
        Me.Controls.Add(Me.CellLabel86)
        Me.Controls.Add(Me.CellLabel85)
        Me.Controls.Add(Me.CellLabel84)
        Me.Controls.Add(Me.CellLabel83)
        Me.Controls.Add(Me.CellLabel82)
        Me.Controls.Add(Me.CellLabel81)
        Me.Controls.Add(Me.LabelL8)
        Me.Controls.Add(Me.CellLabel79)
        Me.Controls.Add(Me.CellLabel78)
        Me.Controls.Add(Me.CellLabel77)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.SecondaryLabel7)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.SecondaryLabel6)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.SecondaryLabel5)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.SecondaryLabel4)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.SecondaryLabel3)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.SecondaryLabel2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextLabel9)
        Me.Controls.Add(Me.TextLabel8)
        Me.Controls.Add(Me.TextLabel7)
        Me.Controls.Add(Me.TextLabel6)
        Me.Controls.Add(Me.TextLabel5)
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.SecondaryLabel1)
        Me.Controls.Add(Me.TextLabel4)
        Me.Controls.Add(Me.TextLabel3)
        Me.Controls.Add(Me.TextLabel2)
        Me.Controls.Add(Me.TextLabel1)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.GcNum)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f演習九九ます計算"
        Me.Text = "f演習九九ます計算"
        CType(Me.OutputPicture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputPicture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputPicture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
