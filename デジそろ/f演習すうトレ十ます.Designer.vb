Partial Class f演習すうトレ十ます
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f演習すうトレ十ます))
        Me.GcLM4 = New GrapeCity.Win.Buttons.GcLabel()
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
        Me.GcL20 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL19 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL18 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL17 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL16 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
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
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcNum = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcLabelLv = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GcLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonPlayback = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonRecord = New GrapeCity.Win.Buttons.GcShapeButton()
        CType(Me.PicOu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcLM4
        '
        Me.GcLM4.BackColor = System.Drawing.Color.White
        Me.GcLM4.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM4.Location = New System.Drawing.Point(779, 311)
        Me.GcLM4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM4.Name = "GcLM4"
        Me.GcLM4.Size = New System.Drawing.Size(84, 15)
        Me.GcLM4.TabIndex = 1265
        Me.GcLM4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLM4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcShapeHome.TabIndex = 1264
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
        Me.GcButtonCalculatorDel.TabIndex = 1263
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
        Me.GcButtonDecide.TabIndex = 1262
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
        Me.GcButtonCalculator.TabIndex = 1261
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
        Me.GcButtonCalculator9.TabIndex = 1260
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
        Me.GcButtonCalculator8.TabIndex = 1259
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
        Me.GcButtonCalculator7.TabIndex = 1258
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
        Me.GcButtonCalculator6.TabIndex = 1257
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
        Me.GcButtonCalculator5.TabIndex = 1256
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
        Me.GcButtonCalculator4.TabIndex = 1255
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
        Me.GcButtonCalculator3.TabIndex = 1254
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
        Me.GcButtonCalculator2.TabIndex = 1253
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
        Me.GcButtonCalculator1.TabIndex = 1252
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
        Me.GcButtonCalculatorPoint.TabIndex = 1251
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
        Me.GcButtonCalculator0.TabIndex = 1250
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
        Me.GcButtonCalculatorMminus.TabIndex = 1249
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
        Me.GcLC3.TabIndex = 1247
        Me.GcLC3.Text = "クリア"
        Me.GcLC3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLC3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLC2.TabIndex = 1246
        Me.GcLC2.Text = "クリア"
        Me.GcLC2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLC2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLC1.TabIndex = 1245
        Me.GcLC1.Text = "クリア"
        Me.GcLC1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLC1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLM3.TabIndex = 1244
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
        Me.GcLline4.TabIndex = 1243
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
        Me.GcLline3.TabIndex = 1242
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
        Me.GcLline2.TabIndex = 1241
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
        Me.GcLline1.TabIndex = 1240
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'PicOu3
        '
        Me.PicOu3.Image = My.Resources.Resources.王冠小_銅
        Me.PicOu3.Location = New System.Drawing.Point(680, 268)
        Me.PicOu3.Name = "PicOu3"
        Me.PicOu3.Size = New System.Drawing.Size(30, 30)
        Me.PicOu3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu3.TabIndex = 1239
        Me.PicOu3.TabStop = False
        '
        'PicOu2
        '
        Me.PicOu2.Image = My.Resources.Resources.王冠小_銀
        Me.PicOu2.Location = New System.Drawing.Point(680, 223)
        Me.PicOu2.Name = "PicOu2"
        Me.PicOu2.Size = New System.Drawing.Size(30, 30)
        Me.PicOu2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu2.TabIndex = 1238
        Me.PicOu2.TabStop = False
        '
        'PicOu1
        '
        Me.PicOu1.Image = My.Resources.Resources.王冠小_金
        Me.PicOu1.Location = New System.Drawing.Point(680, 178)
        Me.PicOu1.Name = "PicOu1"
        Me.PicOu1.Size = New System.Drawing.Size(30, 30)
        Me.PicOu1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu1.TabIndex = 1237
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
        Me.GcLBTime.TabIndex = 1236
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
        Me.GcLTime3.TabIndex = 1235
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
        Me.GcLTime2.TabIndex = 1234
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
        Me.GcLTime1.TabIndex = 1233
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
        Me.GcLM2.TabIndex = 1232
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
        Me.GcLM1.TabIndex = 1231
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
        Me.GcLW.TabIndex = 1230
        Me.GcLW.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLW.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcL20.TabIndex = 1210
        Me.GcL20.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL20.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT10
        '
        Me.GcLT10.BackColor = System.Drawing.Color.White
        Me.GcLT10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT10.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLT10.Location = New System.Drawing.Point(614, 125)
        Me.GcLT10.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT10.Name = "GcLT10"
        Me.GcLT10.Size = New System.Drawing.Size(30, 30)
        Me.GcLT10.TabIndex = 1209
        Me.GcLT10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL19
        '
        Me.GcL19.BackColor = System.Drawing.Color.White
        Me.GcL19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL19.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL19.Location = New System.Drawing.Point(585, 154)
        Me.GcL19.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL19.Name = "GcL19"
        Me.GcL19.Size = New System.Drawing.Size(30, 30)
        Me.GcL19.TabIndex = 1128
        Me.GcL19.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL19.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL18
        '
        Me.GcL18.BackColor = System.Drawing.Color.White
        Me.GcL18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL18.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL18.Location = New System.Drawing.Point(556, 154)
        Me.GcL18.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL18.Name = "GcL18"
        Me.GcL18.Size = New System.Drawing.Size(30, 30)
        Me.GcL18.TabIndex = 1127
        Me.GcL18.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL18.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL17
        '
        Me.GcL17.BackColor = System.Drawing.Color.White
        Me.GcL17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL17.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL17.Location = New System.Drawing.Point(527, 154)
        Me.GcL17.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL17.Name = "GcL17"
        Me.GcL17.Size = New System.Drawing.Size(30, 30)
        Me.GcL17.TabIndex = 1126
        Me.GcL17.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL17.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL16
        '
        Me.GcL16.BackColor = System.Drawing.Color.White
        Me.GcL16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL16.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL16.Location = New System.Drawing.Point(498, 154)
        Me.GcL16.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL16.Name = "GcL16"
        Me.GcL16.Size = New System.Drawing.Size(30, 30)
        Me.GcL16.TabIndex = 1125
        Me.GcL16.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL16.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL15
        '
        Me.GcL15.BackColor = System.Drawing.Color.White
        Me.GcL15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL15.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL15.Location = New System.Drawing.Point(469, 154)
        Me.GcL15.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL15.Name = "GcL15"
        Me.GcL15.Size = New System.Drawing.Size(30, 30)
        Me.GcL15.TabIndex = 1124
        Me.GcL15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT9
        '
        Me.GcLT9.BackColor = System.Drawing.Color.White
        Me.GcLT9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT9.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLT9.Location = New System.Drawing.Point(585, 125)
        Me.GcLT9.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT9.Name = "GcLT9"
        Me.GcLT9.Size = New System.Drawing.Size(30, 30)
        Me.GcLT9.TabIndex = 1123
        Me.GcLT9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT8
        '
        Me.GcLT8.BackColor = System.Drawing.Color.White
        Me.GcLT8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT8.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLT8.Location = New System.Drawing.Point(556, 125)
        Me.GcLT8.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT8.Name = "GcLT8"
        Me.GcLT8.Size = New System.Drawing.Size(30, 30)
        Me.GcLT8.TabIndex = 1122
        Me.GcLT8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT7
        '
        Me.GcLT7.BackColor = System.Drawing.Color.White
        Me.GcLT7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT7.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLT7.Location = New System.Drawing.Point(527, 125)
        Me.GcLT7.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT7.Name = "GcLT7"
        Me.GcLT7.Size = New System.Drawing.Size(30, 30)
        Me.GcLT7.TabIndex = 1121
        Me.GcLT7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT6
        '
        Me.GcLT6.BackColor = System.Drawing.Color.White
        Me.GcLT6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT6.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLT6.Location = New System.Drawing.Point(498, 125)
        Me.GcLT6.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT6.Name = "GcLT6"
        Me.GcLT6.Size = New System.Drawing.Size(30, 30)
        Me.GcLT6.TabIndex = 1120
        Me.GcLT6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT5
        '
        Me.GcLT5.BackColor = System.Drawing.Color.White
        Me.GcLT5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT5.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLT5.Location = New System.Drawing.Point(469, 125)
        Me.GcLT5.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT5.Name = "GcLT5"
        Me.GcLT5.Size = New System.Drawing.Size(30, 30)
        Me.GcLT5.TabIndex = 1119
        Me.GcLT5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcButtonAgainB.TabIndex = 1118
        Me.GcButtonAgainB.TabStop = False
        Me.GcButtonAgainB.Text = "もういちど"
        Me.GcButtonAgainB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainB.UseVisualStyleBackColor = True
        Me.GcButtonAgainB.Visible = False
        '
        'GcLTime
        '
        Me.GcLTime.BackColor = System.Drawing.Color.White
        Me.GcLTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime.Location = New System.Drawing.Point(475, 484)
        Me.GcLTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime.Name = "GcLTime"
        Me.GcLTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime.TabIndex = 1116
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
        Me.GcLabel2.TabIndex = 1115
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL14
        '
        Me.GcL14.BackColor = System.Drawing.Color.White
        Me.GcL14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL14.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL14.Location = New System.Drawing.Point(440, 154)
        Me.GcL14.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL14.Name = "GcL14"
        Me.GcL14.Size = New System.Drawing.Size(30, 30)
        Me.GcL14.TabIndex = 1114
        Me.GcL14.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL14.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL13
        '
        Me.GcL13.BackColor = System.Drawing.Color.White
        Me.GcL13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL13.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL13.Location = New System.Drawing.Point(411, 154)
        Me.GcL13.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL13.Name = "GcL13"
        Me.GcL13.Size = New System.Drawing.Size(30, 30)
        Me.GcL13.TabIndex = 1113
        Me.GcL13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL12
        '
        Me.GcL12.BackColor = System.Drawing.Color.White
        Me.GcL12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL12.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL12.Location = New System.Drawing.Point(382, 154)
        Me.GcL12.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL12.Name = "GcL12"
        Me.GcL12.Size = New System.Drawing.Size(30, 30)
        Me.GcL12.TabIndex = 1112
        Me.GcL12.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL12.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL11
        '
        Me.GcL11.BackColor = System.Drawing.Color.White
        Me.GcL11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL11.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL11.Location = New System.Drawing.Point(353, 154)
        Me.GcL11.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL11.Name = "GcL11"
        Me.GcL11.Size = New System.Drawing.Size(30, 30)
        Me.GcL11.TabIndex = 1111
        Me.GcL11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLL1
        '
        Me.GcLL1.BackColor = System.Drawing.Color.White
        Me.GcLL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLL1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLL1.Location = New System.Drawing.Point(324, 154)
        Me.GcLL1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLL1.Name = "GcLL1"
        Me.GcLL1.Size = New System.Drawing.Size(30, 30)
        Me.GcLL1.TabIndex = 1110
        Me.GcLL1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLL1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT4
        '
        Me.GcLT4.BackColor = System.Drawing.Color.White
        Me.GcLT4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT4.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLT4.Location = New System.Drawing.Point(440, 125)
        Me.GcLT4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT4.Name = "GcLT4"
        Me.GcLT4.Size = New System.Drawing.Size(30, 30)
        Me.GcLT4.TabIndex = 1109
        Me.GcLT4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT3
        '
        Me.GcLT3.BackColor = System.Drawing.Color.White
        Me.GcLT3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT3.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLT3.Location = New System.Drawing.Point(411, 125)
        Me.GcLT3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT3.Name = "GcLT3"
        Me.GcLT3.Size = New System.Drawing.Size(30, 30)
        Me.GcLT3.TabIndex = 1108
        Me.GcLT3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT2
        '
        Me.GcLT2.BackColor = System.Drawing.Color.White
        Me.GcLT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLT2.Location = New System.Drawing.Point(382, 125)
        Me.GcLT2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT2.Name = "GcLT2"
        Me.GcLT2.Size = New System.Drawing.Size(30, 30)
        Me.GcLT2.TabIndex = 1107
        Me.GcLT2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLT1
        '
        Me.GcLT1.BackColor = System.Drawing.Color.White
        Me.GcLT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLT1.Location = New System.Drawing.Point(353, 125)
        Me.GcLT1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT1.Name = "GcLT1"
        Me.GcLT1.Size = New System.Drawing.Size(30, 30)
        Me.GcLT1.TabIndex = 1106
        Me.GcLT1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLabel1.TabIndex = 1105
        Me.GcLabel1.Text = "+"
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
        Me.GcButtonStartB.TabIndex = 1104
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
        Me.Lname.TabIndex = 1102
        Me.Lname.Text = "十ます計算"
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
        Me.GcButtonEnd.TabIndex = 1103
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
        Me.GcNum.Location = New System.Drawing.Point(346, 132)
        Me.GcNum.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.GcNum.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GcNum.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.GcNum.Name = "GcNum"
        Me.GcShortcut1.SetShortcuts(Me.GcNum, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.Subtract, CType(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys)}, New Object() {Me.GcNum, Me.GcNum, Me.GcNum, Me.GcNum}, New String() {"ShortcutClear", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.GcNum.ShowRecommendedValue = True
        Me.GcNum.Size = New System.Drawing.Size(200, 40)
        Me.GcNum.TabIndex = 1248
        Me.GcNum.Visible = False
        '
        'GcLabelLv
        '
        Me.GcLabelLv.Font = New System.Drawing.Font("メイリオ", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelLv.Location = New System.Drawing.Point(82, 22)
        Me.GcLabelLv.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelLv.Name = "GcLabelLv"
        Me.GcLabelLv.Size = New System.Drawing.Size(190, 22)
        Me.GcLabelLv.TabIndex = 1101
        Me.GcLabelLv.Text = "そろばんのきほん　れべる１1"
        Me.GcLabelLv.TextHAlign = GrapeCity.Win.Common.TextHAlign.Near
        Me.GcLabelLv.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLabel.TabIndex = 1266
        Me.GcLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcButtonPlayback.Location = New System.Drawing.Point(418, 273)
        Me.GcButtonPlayback.Name = "GcButtonPlayback"
        Me.GcButtonPlayback.NormalImage = CType(resources.GetObject("GcButtonPlayback.NormalImage"), System.Drawing.Image)
        Me.GcButtonPlayback.PressedImage = CType(resources.GetObject("GcButtonPlayback.PressedImage"), System.Drawing.Image)
        Me.GcButtonPlayback.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonPlayback.TabIndex = 1268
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
        Me.GcButtonRecord.Location = New System.Drawing.Point(418, 228)
        Me.GcButtonRecord.Name = "GcButtonRecord"
        Me.GcButtonRecord.NormalImage = CType(resources.GetObject("GcButtonRecord.NormalImage"), System.Drawing.Image)
        Me.GcButtonRecord.PressedImage = CType(resources.GetObject("GcButtonRecord.PressedImage"), System.Drawing.Image)
        Me.GcButtonRecord.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonRecord.TabIndex = 1267
        Me.GcButtonRecord.TabStop = False
        Me.GcButtonRecord.Text = "もんだいをきろくする"
        Me.GcButtonRecord.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonRecord.UseVisualStyleBackColor = True
        Me.GcButtonRecord.Visible = False
        '
        'f演習すうトレ十ます
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.Controls.Add(Me.GcButtonPlayback)
        Me.Controls.Add(Me.GcButtonRecord)
        Me.Controls.Add(Me.GcLabel)
        Me.Controls.Add(Me.GcLM4)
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
        Me.Controls.Add(Me.GcL20)
        Me.Controls.Add(Me.GcLT10)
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
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.GcNum)
        Me.Controls.Add(Me.GcLabelLv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f演習すうトレ十ます"
        Me.Text = "f演習すうトレ十ます"
        CType(Me.PicOu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
