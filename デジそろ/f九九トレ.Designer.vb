Partial Class f九九トレ
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f九九トレ))
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabelBatu = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMaru = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonneNextQ = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.GcNum = New GrapeCity.Win.Editors.GcNumber(Me.components)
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
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShape = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcSu1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GcSu2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GcL3 = New System.Windows.Forms.Label()
        Me.GcL2 = New System.Windows.Forms.Label()
        Me.GcL1 = New System.Windows.Forms.Label()
        Me.GcL10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL19 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL18 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL17 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL16 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL14 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL12 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL20 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL29 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL28 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL27 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL26 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL25 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL24 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL23 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL22 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL21 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL30 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label39 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label38 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label37 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label36 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label35 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label34 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label33 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label32 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label31 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label40 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label49 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label48 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label47 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label46 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label45 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label44 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label43 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label42 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label41 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label50 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label59 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label58 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label57 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label56 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label55 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label54 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label53 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label52 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label51 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label60 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label69 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label68 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label67 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label66 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label65 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label64 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label63 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label62 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label61 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label70 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label79 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label78 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label77 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label76 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label75 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label74 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label73 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label72 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label71 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label80 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label89 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label88 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label87 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label86 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label85 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label84 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label83 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label82 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label81 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label90 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label99 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label98 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label97 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label96 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label95 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label94 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label93 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label92 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label91 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Speaker = New CreateSystem.DTalker.DTtts()
        Me.MinusLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CountLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CountLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CountLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MinusLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PictureOutput3 = New System.Windows.Forms.PictureBox()
        Me.PictureOutput2 = New System.Windows.Forms.PictureBox()
        Me.PictureOutput1 = New System.Windows.Forms.PictureBox()
        Me.GcLBTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MarkLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MarkLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.WrongMarkLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline4 = New GrapeCity.Win.Buttons.GcLabel()
        CType(Me.GcNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureOutput3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureOutput2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureOutput1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.GcShapeHome.TabIndex = 1015
        Me.GcShapeHome.TabStop = False
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = True
        '
        'GcLabelBatu
        '
        Me.GcLabelBatu.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelBatu.Image = My.Resources.Resources.バツ
        Me.GcLabelBatu.Location = New System.Drawing.Point(653, 154)
        Me.GcLabelBatu.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelBatu.Name = "GcLabelBatu"
        Me.GcLabelBatu.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelBatu.TabIndex = 1014
        Me.GcLabelBatu.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelBatu.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelBatu.Visible = False
        '
        'GcLabelMaru
        '
        Me.GcLabelMaru.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelMaru.Image = My.Resources.Resources.マル
        Me.GcLabelMaru.Location = New System.Drawing.Point(653, 156)
        Me.GcLabelMaru.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMaru.Name = "GcLabelMaru"
        Me.GcLabelMaru.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelMaru.TabIndex = 1013
        Me.GcLabelMaru.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMaru.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelMaru.Visible = False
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
        Me.GcButtonneNextQ.Location = New System.Drawing.Point(649, 197)
        Me.GcButtonneNextQ.Name = "GcButtonneNextQ"
        Me.GcButtonneNextQ.NormalImage = CType(resources.GetObject("GcButtonneNextQ.NormalImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.PressedImage = CType(resources.GetObject("GcButtonneNextQ.PressedImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonneNextQ.TabIndex = 1012
        Me.GcButtonneNextQ.TabStop = False
        Me.GcButtonneNextQ.Text = "つぎのもんだい"
        Me.GcButtonneNextQ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonneNextQ.UseVisualStyleBackColor = True
        Me.GcButtonneNextQ.Visible = False
        '
        'GcNum
        '
        Me.GcNum.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNum.Fields.IntegerPart.MinDigits = 1
        Me.GcNum.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GcNum.HideSelection = False
        Me.GcNum.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.GcNum.Location = New System.Drawing.Point(649, 150)
        Me.GcNum.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.GcNum.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.GcNum.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.GcNum.Name = "GcNum"
        Me.GcNum.Padding = New System.Windows.Forms.Padding(1, 1, 10, 1)
        Me.GcShortcut1.SetShortcuts(Me.GcNum, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcNum, Me.GcNum, Me.GcNum, Me.GcNum}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.GcNum.ShowRecommendedValue = True
        Me.GcNum.Size = New System.Drawing.Size(125, 40)
        Me.GcNum.TabIndex = 978
        Me.GcNum.Visible = False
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
        Me.GcButtonCalculatorDel.Location = New System.Drawing.Point(823, 153)
        Me.GcButtonCalculatorDel.Name = "GcButtonCalculatorDel"
        Me.GcButtonCalculatorDel.NormalImage = CType(resources.GetObject("GcButtonCalculatorDel.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.PressedImage = CType(resources.GetObject("GcButtonCalculatorDel.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorDel.TabIndex = 1011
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
        Me.GcButtonDecide.Location = New System.Drawing.Point(649, 197)
        Me.GcButtonDecide.Name = "GcButtonDecide"
        Me.GcButtonDecide.NormalImage = CType(resources.GetObject("GcButtonDecide.NormalImage"), System.Drawing.Image)
        Me.GcButtonDecide.PressedImage = CType(resources.GetObject("GcButtonDecide.PressedImage"), System.Drawing.Image)
        Me.GcButtonDecide.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonDecide.TabIndex = 1010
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
        Me.GcButtonCalculator.Location = New System.Drawing.Point(777, 147)
        Me.GcButtonCalculator.Name = "GcButtonCalculator"
        Me.GcButtonCalculator.NormalImage = CType(resources.GetObject("GcButtonCalculator.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator.PressedImage = CType(resources.GetObject("GcButtonCalculator.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator.Size = New System.Drawing.Size(40, 43)
        Me.GcButtonCalculator.TabIndex = 1009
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
        Me.GcButtonCalculator9.Location = New System.Drawing.Point(917, 60)
        Me.GcButtonCalculator9.Name = "GcButtonCalculator9"
        Me.GcButtonCalculator9.NormalImage = CType(resources.GetObject("GcButtonCalculator9.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.PressedImage = CType(resources.GetObject("GcButtonCalculator9.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator9.TabIndex = 1008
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
        Me.GcButtonCalculator8.Location = New System.Drawing.Point(886, 60)
        Me.GcButtonCalculator8.Name = "GcButtonCalculator8"
        Me.GcButtonCalculator8.NormalImage = CType(resources.GetObject("GcButtonCalculator8.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.PressedImage = CType(resources.GetObject("GcButtonCalculator8.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator8.TabIndex = 1007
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
        Me.GcButtonCalculator7.Location = New System.Drawing.Point(855, 60)
        Me.GcButtonCalculator7.Name = "GcButtonCalculator7"
        Me.GcButtonCalculator7.NormalImage = CType(resources.GetObject("GcButtonCalculator7.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.PressedImage = CType(resources.GetObject("GcButtonCalculator7.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator7.TabIndex = 1006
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
        Me.GcButtonCalculator6.Location = New System.Drawing.Point(917, 91)
        Me.GcButtonCalculator6.Name = "GcButtonCalculator6"
        Me.GcButtonCalculator6.NormalImage = CType(resources.GetObject("GcButtonCalculator6.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.PressedImage = CType(resources.GetObject("GcButtonCalculator6.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator6.TabIndex = 1005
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
        Me.GcButtonCalculator5.Location = New System.Drawing.Point(886, 91)
        Me.GcButtonCalculator5.Name = "GcButtonCalculator5"
        Me.GcButtonCalculator5.NormalImage = CType(resources.GetObject("GcButtonCalculator5.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.PressedImage = CType(resources.GetObject("GcButtonCalculator5.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator5.TabIndex = 1004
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
        Me.GcButtonCalculator4.Location = New System.Drawing.Point(855, 91)
        Me.GcButtonCalculator4.Name = "GcButtonCalculator4"
        Me.GcButtonCalculator4.NormalImage = CType(resources.GetObject("GcButtonCalculator4.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.PressedImage = CType(resources.GetObject("GcButtonCalculator4.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator4.TabIndex = 1003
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
        Me.GcButtonCalculator3.Location = New System.Drawing.Point(917, 122)
        Me.GcButtonCalculator3.Name = "GcButtonCalculator3"
        Me.GcButtonCalculator3.NormalImage = CType(resources.GetObject("GcButtonCalculator3.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.PressedImage = CType(resources.GetObject("GcButtonCalculator3.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator3.TabIndex = 1002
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
        Me.GcButtonCalculator2.Location = New System.Drawing.Point(886, 122)
        Me.GcButtonCalculator2.Name = "GcButtonCalculator2"
        Me.GcButtonCalculator2.NormalImage = CType(resources.GetObject("GcButtonCalculator2.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.PressedImage = CType(resources.GetObject("GcButtonCalculator2.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator2.TabIndex = 1001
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
        Me.GcButtonCalculator1.Location = New System.Drawing.Point(855, 122)
        Me.GcButtonCalculator1.Name = "GcButtonCalculator1"
        Me.GcButtonCalculator1.NormalImage = CType(resources.GetObject("GcButtonCalculator1.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.PressedImage = CType(resources.GetObject("GcButtonCalculator1.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator1.TabIndex = 1000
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
        Me.GcButtonCalculatorPoint.Location = New System.Drawing.Point(917, 153)
        Me.GcButtonCalculatorPoint.Name = "GcButtonCalculatorPoint"
        Me.GcButtonCalculatorPoint.NormalImage = CType(resources.GetObject("GcButtonCalculatorPoint.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.PressedImage = CType(resources.GetObject("GcButtonCalculatorPoint.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorPoint.TabIndex = 999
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
        Me.GcButtonCalculator0.Location = New System.Drawing.Point(886, 153)
        Me.GcButtonCalculator0.Name = "GcButtonCalculator0"
        Me.GcButtonCalculator0.NormalImage = CType(resources.GetObject("GcButtonCalculator0.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.PressedImage = CType(resources.GetObject("GcButtonCalculator0.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator0.TabIndex = 998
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
        Me.GcButtonCalculatorMminus.Location = New System.Drawing.Point(855, 153)
        Me.GcButtonCalculatorMminus.Name = "GcButtonCalculatorMminus"
        Me.GcButtonCalculatorMminus.NormalImage = CType(resources.GetObject("GcButtonCalculatorMminus.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.PressedImage = CType(resources.GetObject("GcButtonCalculatorMminus.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorMminus.TabIndex = 997
        Me.GcButtonCalculatorMminus.TabStop = False
        Me.GcButtonCalculatorMminus.Text = "-"
        Me.GcButtonCalculatorMminus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorMminus.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorMminus.Visible = False
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 53)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 977
        Me.Lname.Text = "たりない●のかずは？"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.GcButtonAgainB.Location = New System.Drawing.Point(695, 376)
        Me.GcButtonAgainB.Name = "GcButtonAgainB"
        Me.GcButtonAgainB.NormalImage = CType(resources.GetObject("GcButtonAgainB.NormalImage"), System.Drawing.Image)
        Me.GcButtonAgainB.PressedImage = CType(resources.GetObject("GcButtonAgainB.PressedImage"), System.Drawing.Image)
        Me.GcButtonAgainB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonAgainB.TabIndex = 976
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
        Me.GcLabel.Location = New System.Drawing.Point(111, 101)
        Me.GcLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel.Name = "GcLabel"
        Me.GcLabel.Size = New System.Drawing.Size(738, 20)
        Me.GcLabel.TabIndex = 975
        Me.GcLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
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
        Me.GcButtonStartB.Location = New System.Drawing.Point(695, 376)
        Me.GcButtonStartB.Name = "GcButtonStartB"
        Me.GcButtonStartB.NormalImage = CType(resources.GetObject("GcButtonStartB.NormalImage"), System.Drawing.Image)
        Me.GcButtonStartB.PressedImage = CType(resources.GetObject("GcButtonStartB.PressedImage"), System.Drawing.Image)
        Me.GcButtonStartB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonStartB.TabIndex = 953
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
        Me.GcButtonEnd.TabIndex = 952
        Me.GcButtonEnd.TabStop = False
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = True
        '
        'GcShape
        '
        Me.GcShape.ActiveImage = CType(resources.GetObject("GcShape.ActiveImage"), System.Drawing.Image)
        Me.GcShape.Cursor = System.Windows.Forms.Cursors.Default
        Me.GcShape.DisableImage = CType(resources.GetObject("GcShape.DisableImage"), System.Drawing.Image)
        Me.GcShape.Enabled = False
        Me.GcShape.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShape.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShape.ForeColor = System.Drawing.Color.White
        Me.GcShape.HoverImage = CType(resources.GetObject("GcShape.HoverImage"), System.Drawing.Image)
        Me.GcShape.Location = New System.Drawing.Point(194, 136)
        Me.GcShape.Name = "GcShape"
        Me.GcShape.NormalImage = CType(resources.GetObject("GcShape.NormalImage"), System.Drawing.Image)
        Me.GcShape.PressedImage = CType(resources.GetObject("GcShape.PressedImage"), System.Drawing.Image)
        Me.GcShape.Size = New System.Drawing.Size(90, 96)
        Me.GcShape.TabIndex = 1017
        Me.GcShape.TabStop = False
        Me.GcShape.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShape.UseVisualStyleBackColor = True
        '
        'GcSu1
        '
        Me.GcSu1.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcSu1.ForeColor = System.Drawing.Color.Black
        Me.GcSu1.Location = New System.Drawing.Point(325, 150)
        Me.GcSu1.Name = "GcSu1"
        Me.GcSu1.Size = New System.Drawing.Size(73, 35)
        Me.GcSu1.TabIndex = 1018
        Me.GcSu1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(404, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 35)
        Me.Label2.TabIndex = 1019
        Me.Label2.Text = "×"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GcSu2
        '
        Me.GcSu2.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcSu2.ForeColor = System.Drawing.Color.Black
        Me.GcSu2.Location = New System.Drawing.Point(483, 150)
        Me.GcSu2.Name = "GcSu2"
        Me.GcSu2.Size = New System.Drawing.Size(73, 35)
        Me.GcSu2.TabIndex = 1020
        Me.GcSu2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(562, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 35)
        Me.Label4.TabIndex = 1021
        Me.Label4.Text = "＝"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GcL3
        '
        Me.GcL3.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL3.ForeColor = System.Drawing.Color.Red
        Me.GcL3.Location = New System.Drawing.Point(562, 193)
        Me.GcL3.Name = "GcL3"
        Me.GcL3.Size = New System.Drawing.Size(73, 35)
        Me.GcL3.TabIndex = 1024
        Me.GcL3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GcL2
        '
        Me.GcL2.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL2.ForeColor = System.Drawing.Color.Black
        Me.GcL2.Location = New System.Drawing.Point(483, 193)
        Me.GcL2.Name = "GcL2"
        Me.GcL2.Size = New System.Drawing.Size(73, 35)
        Me.GcL2.TabIndex = 1023
        Me.GcL2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GcL1
        '
        Me.GcL1.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcL1.ForeColor = System.Drawing.Color.Black
        Me.GcL1.Location = New System.Drawing.Point(325, 193)
        Me.GcL1.Name = "GcL1"
        Me.GcL1.Size = New System.Drawing.Size(73, 35)
        Me.GcL1.TabIndex = 1022
        Me.GcL1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GcL10
        '
        Me.GcL10.BackColor = System.Drawing.Color.White
        Me.GcL10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL10.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL10.Location = New System.Drawing.Point(169, 273)
        Me.GcL10.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL10.Name = "GcL10"
        Me.GcL10.Size = New System.Drawing.Size(35, 35)
        Me.GcL10.TabIndex = 1034
        Me.GcL10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL19
        '
        Me.GcL19.BackColor = System.Drawing.Color.White
        Me.GcL19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL19.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL19.Location = New System.Drawing.Point(135, 273)
        Me.GcL19.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL19.Name = "GcL19"
        Me.GcL19.Size = New System.Drawing.Size(35, 35)
        Me.GcL19.TabIndex = 1033
        Me.GcL19.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL19.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL18
        '
        Me.GcL18.BackColor = System.Drawing.Color.White
        Me.GcL18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL18.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL18.Location = New System.Drawing.Point(101, 273)
        Me.GcL18.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL18.Name = "GcL18"
        Me.GcL18.Size = New System.Drawing.Size(35, 35)
        Me.GcL18.TabIndex = 1032
        Me.GcL18.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL18.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL17
        '
        Me.GcL17.BackColor = System.Drawing.Color.White
        Me.GcL17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL17.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL17.Location = New System.Drawing.Point(67, 273)
        Me.GcL17.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL17.Name = "GcL17"
        Me.GcL17.Size = New System.Drawing.Size(35, 35)
        Me.GcL17.TabIndex = 1031
        Me.GcL17.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL17.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL16
        '
        Me.GcL16.BackColor = System.Drawing.Color.White
        Me.GcL16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL16.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL16.Location = New System.Drawing.Point(33, 273)
        Me.GcL16.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL16.Name = "GcL16"
        Me.GcL16.Size = New System.Drawing.Size(35, 35)
        Me.GcL16.TabIndex = 1030
        Me.GcL16.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL16.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL15
        '
        Me.GcL15.BackColor = System.Drawing.Color.White
        Me.GcL15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL15.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL15.Location = New System.Drawing.Point(169, 239)
        Me.GcL15.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL15.Name = "GcL15"
        Me.GcL15.Size = New System.Drawing.Size(35, 35)
        Me.GcL15.TabIndex = 1029
        Me.GcL15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL14
        '
        Me.GcL14.BackColor = System.Drawing.Color.White
        Me.GcL14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL14.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL14.Location = New System.Drawing.Point(135, 239)
        Me.GcL14.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL14.Name = "GcL14"
        Me.GcL14.Size = New System.Drawing.Size(35, 35)
        Me.GcL14.TabIndex = 1028
        Me.GcL14.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL14.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL13
        '
        Me.GcL13.BackColor = System.Drawing.Color.White
        Me.GcL13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL13.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL13.Location = New System.Drawing.Point(101, 239)
        Me.GcL13.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL13.Name = "GcL13"
        Me.GcL13.Size = New System.Drawing.Size(35, 35)
        Me.GcL13.TabIndex = 1027
        Me.GcL13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL12
        '
        Me.GcL12.BackColor = System.Drawing.Color.White
        Me.GcL12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL12.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL12.Location = New System.Drawing.Point(67, 239)
        Me.GcL12.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL12.Name = "GcL12"
        Me.GcL12.Size = New System.Drawing.Size(35, 35)
        Me.GcL12.TabIndex = 1026
        Me.GcL12.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL12.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL11
        '
        Me.GcL11.BackColor = System.Drawing.Color.White
        Me.GcL11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL11.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL11.Location = New System.Drawing.Point(33, 239)
        Me.GcL11.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL11.Name = "GcL11"
        Me.GcL11.Size = New System.Drawing.Size(35, 35)
        Me.GcL11.TabIndex = 1025
        Me.GcL11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL20
        '
        Me.GcL20.BackColor = System.Drawing.Color.White
        Me.GcL20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL20.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL20.Location = New System.Drawing.Point(390, 273)
        Me.GcL20.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL20.Name = "GcL20"
        Me.GcL20.Size = New System.Drawing.Size(35, 35)
        Me.GcL20.TabIndex = 1044
        Me.GcL20.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL20.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL29
        '
        Me.GcL29.BackColor = System.Drawing.Color.White
        Me.GcL29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL29.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL29.Location = New System.Drawing.Point(356, 273)
        Me.GcL29.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL29.Name = "GcL29"
        Me.GcL29.Size = New System.Drawing.Size(35, 35)
        Me.GcL29.TabIndex = 1043
        Me.GcL29.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL29.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL28
        '
        Me.GcL28.BackColor = System.Drawing.Color.White
        Me.GcL28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL28.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL28.Location = New System.Drawing.Point(322, 273)
        Me.GcL28.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL28.Name = "GcL28"
        Me.GcL28.Size = New System.Drawing.Size(35, 35)
        Me.GcL28.TabIndex = 1042
        Me.GcL28.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL28.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL27
        '
        Me.GcL27.BackColor = System.Drawing.Color.White
        Me.GcL27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL27.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL27.Location = New System.Drawing.Point(288, 273)
        Me.GcL27.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL27.Name = "GcL27"
        Me.GcL27.Size = New System.Drawing.Size(35, 35)
        Me.GcL27.TabIndex = 1041
        Me.GcL27.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL27.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL26
        '
        Me.GcL26.BackColor = System.Drawing.Color.White
        Me.GcL26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL26.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL26.Location = New System.Drawing.Point(254, 273)
        Me.GcL26.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL26.Name = "GcL26"
        Me.GcL26.Size = New System.Drawing.Size(35, 35)
        Me.GcL26.TabIndex = 1040
        Me.GcL26.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL26.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL25
        '
        Me.GcL25.BackColor = System.Drawing.Color.White
        Me.GcL25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL25.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL25.Location = New System.Drawing.Point(390, 239)
        Me.GcL25.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL25.Name = "GcL25"
        Me.GcL25.Size = New System.Drawing.Size(35, 35)
        Me.GcL25.TabIndex = 1039
        Me.GcL25.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL25.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL24
        '
        Me.GcL24.BackColor = System.Drawing.Color.White
        Me.GcL24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL24.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL24.Location = New System.Drawing.Point(356, 239)
        Me.GcL24.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL24.Name = "GcL24"
        Me.GcL24.Size = New System.Drawing.Size(35, 35)
        Me.GcL24.TabIndex = 1038
        Me.GcL24.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL24.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL23
        '
        Me.GcL23.BackColor = System.Drawing.Color.White
        Me.GcL23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL23.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL23.Location = New System.Drawing.Point(322, 239)
        Me.GcL23.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL23.Name = "GcL23"
        Me.GcL23.Size = New System.Drawing.Size(35, 35)
        Me.GcL23.TabIndex = 1037
        Me.GcL23.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL23.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL22
        '
        Me.GcL22.BackColor = System.Drawing.Color.White
        Me.GcL22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL22.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL22.Location = New System.Drawing.Point(288, 239)
        Me.GcL22.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL22.Name = "GcL22"
        Me.GcL22.Size = New System.Drawing.Size(35, 35)
        Me.GcL22.TabIndex = 1036
        Me.GcL22.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL22.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL21
        '
        Me.GcL21.BackColor = System.Drawing.Color.White
        Me.GcL21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL21.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL21.Location = New System.Drawing.Point(254, 239)
        Me.GcL21.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL21.Name = "GcL21"
        Me.GcL21.Size = New System.Drawing.Size(35, 35)
        Me.GcL21.TabIndex = 1035
        Me.GcL21.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL21.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcL30
        '
        Me.GcL30.BackColor = System.Drawing.Color.White
        Me.GcL30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL30.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL30.Location = New System.Drawing.Point(611, 273)
        Me.GcL30.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL30.Name = "GcL30"
        Me.GcL30.Size = New System.Drawing.Size(35, 35)
        Me.GcL30.TabIndex = 1054
        Me.GcL30.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL30.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(577, 273)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "GcL39"
        Me.Label39.Size = New System.Drawing.Size(35, 35)
        Me.Label39.TabIndex = 1053
        Me.Label39.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label39.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(543, 273)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "GcL38"
        Me.Label38.Size = New System.Drawing.Size(35, 35)
        Me.Label38.TabIndex = 1052
        Me.Label38.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label38.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(509, 273)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "GcL37"
        Me.Label37.Size = New System.Drawing.Size(35, 35)
        Me.Label37.TabIndex = 1051
        Me.Label37.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label37.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(475, 273)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "GcL36"
        Me.Label36.Size = New System.Drawing.Size(35, 35)
        Me.Label36.TabIndex = 1050
        Me.Label36.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label36.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(611, 239)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "GcL35"
        Me.Label35.Size = New System.Drawing.Size(35, 35)
        Me.Label35.TabIndex = 1049
        Me.Label35.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label35.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(577, 239)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "GcL34"
        Me.Label34.Size = New System.Drawing.Size(35, 35)
        Me.Label34.TabIndex = 1048
        Me.Label34.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label34.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(543, 239)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "GcL33"
        Me.Label33.Size = New System.Drawing.Size(35, 35)
        Me.Label33.TabIndex = 1047
        Me.Label33.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label33.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(509, 239)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "GcL32"
        Me.Label32.Size = New System.Drawing.Size(35, 35)
        Me.Label32.TabIndex = 1046
        Me.Label32.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label32.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(475, 239)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "GcL31"
        Me.Label31.Size = New System.Drawing.Size(35, 35)
        Me.Label31.TabIndex = 1045
        Me.Label31.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label31.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(169, 352)
        Me.Label40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label40.Name = "GcL40"
        Me.Label40.Size = New System.Drawing.Size(35, 35)
        Me.Label40.TabIndex = 1064
        Me.Label40.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label40.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(135, 352)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "GcL49"
        Me.Label49.Size = New System.Drawing.Size(35, 35)
        Me.Label49.TabIndex = 1063
        Me.Label49.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label49.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(101, 352)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "GcL48"
        Me.Label48.Size = New System.Drawing.Size(35, 35)
        Me.Label48.TabIndex = 1062
        Me.Label48.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label48.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(67, 352)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "GcL47"
        Me.Label47.Size = New System.Drawing.Size(35, 35)
        Me.Label47.TabIndex = 1061
        Me.Label47.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label47.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(33, 352)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label46.Name = "GcL46"
        Me.Label46.Size = New System.Drawing.Size(35, 35)
        Me.Label46.TabIndex = 1060
        Me.Label46.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label46.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(169, 318)
        Me.Label45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label45.Name = "GcL45"
        Me.Label45.Size = New System.Drawing.Size(35, 35)
        Me.Label45.TabIndex = 1059
        Me.Label45.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label45.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(135, 318)
        Me.Label44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label44.Name = "GcL44"
        Me.Label44.Size = New System.Drawing.Size(35, 35)
        Me.Label44.TabIndex = 1058
        Me.Label44.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label44.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(101, 318)
        Me.Label43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label43.Name = "GcL43"
        Me.Label43.Size = New System.Drawing.Size(35, 35)
        Me.Label43.TabIndex = 1057
        Me.Label43.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label43.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(67, 318)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "GcL42"
        Me.Label42.Size = New System.Drawing.Size(35, 35)
        Me.Label42.TabIndex = 1056
        Me.Label42.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label42.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(33, 318)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "GcL41"
        Me.Label41.Size = New System.Drawing.Size(35, 35)
        Me.Label41.TabIndex = 1055
        Me.Label41.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label41.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(390, 352)
        Me.Label50.Margin = New System.Windows.Forms.Padding(0)
        Me.Label50.Name = "GcL50"
        Me.Label50.Size = New System.Drawing.Size(35, 35)
        Me.Label50.TabIndex = 1074
        Me.Label50.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label50.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(356, 352)
        Me.Label59.Margin = New System.Windows.Forms.Padding(0)
        Me.Label59.Name = "GcL59"
        Me.Label59.Size = New System.Drawing.Size(35, 35)
        Me.Label59.TabIndex = 1073
        Me.Label59.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label59.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(322, 352)
        Me.Label58.Margin = New System.Windows.Forms.Padding(0)
        Me.Label58.Name = "GcL58"
        Me.Label58.Size = New System.Drawing.Size(35, 35)
        Me.Label58.TabIndex = 1072
        Me.Label58.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label58.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(288, 352)
        Me.Label57.Margin = New System.Windows.Forms.Padding(0)
        Me.Label57.Name = "GcL57"
        Me.Label57.Size = New System.Drawing.Size(35, 35)
        Me.Label57.TabIndex = 1071
        Me.Label57.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label57.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(254, 352)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "GcL56"
        Me.Label56.Size = New System.Drawing.Size(35, 35)
        Me.Label56.TabIndex = 1070
        Me.Label56.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label56.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(390, 318)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0)
        Me.Label55.Name = "GcL55"
        Me.Label55.Size = New System.Drawing.Size(35, 35)
        Me.Label55.TabIndex = 1069
        Me.Label55.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label55.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(356, 318)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "GcL54"
        Me.Label54.Size = New System.Drawing.Size(35, 35)
        Me.Label54.TabIndex = 1068
        Me.Label54.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label54.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(322, 318)
        Me.Label53.Margin = New System.Windows.Forms.Padding(0)
        Me.Label53.Name = "GcL53"
        Me.Label53.Size = New System.Drawing.Size(35, 35)
        Me.Label53.TabIndex = 1067
        Me.Label53.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label53.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(288, 318)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "GcL52"
        Me.Label52.Size = New System.Drawing.Size(35, 35)
        Me.Label52.TabIndex = 1066
        Me.Label52.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label52.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(254, 318)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "GcL51"
        Me.Label51.Size = New System.Drawing.Size(35, 35)
        Me.Label51.TabIndex = 1065
        Me.Label51.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label51.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.White
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(611, 352)
        Me.Label60.Margin = New System.Windows.Forms.Padding(0)
        Me.Label60.Name = "GcL60"
        Me.Label60.Size = New System.Drawing.Size(35, 35)
        Me.Label60.TabIndex = 1084
        Me.Label60.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label60.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.White
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(577, 352)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "GcL69"
        Me.Label69.Size = New System.Drawing.Size(35, 35)
        Me.Label69.TabIndex = 1083
        Me.Label69.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label69.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(543, 352)
        Me.Label68.Margin = New System.Windows.Forms.Padding(0)
        Me.Label68.Name = "GcL68"
        Me.Label68.Size = New System.Drawing.Size(35, 35)
        Me.Label68.TabIndex = 1082
        Me.Label68.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label68.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(509, 352)
        Me.Label67.Margin = New System.Windows.Forms.Padding(0)
        Me.Label67.Name = "GcL67"
        Me.Label67.Size = New System.Drawing.Size(35, 35)
        Me.Label67.TabIndex = 1081
        Me.Label67.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label67.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(475, 352)
        Me.Label66.Margin = New System.Windows.Forms.Padding(0)
        Me.Label66.Name = "GcL66"
        Me.Label66.Size = New System.Drawing.Size(35, 35)
        Me.Label66.TabIndex = 1080
        Me.Label66.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label66.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.White
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(611, 318)
        Me.Label65.Margin = New System.Windows.Forms.Padding(0)
        Me.Label65.Name = "GcL65"
        Me.Label65.Size = New System.Drawing.Size(35, 35)
        Me.Label65.TabIndex = 1079
        Me.Label65.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label65.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(577, 318)
        Me.Label64.Margin = New System.Windows.Forms.Padding(0)
        Me.Label64.Name = "GcL64"
        Me.Label64.Size = New System.Drawing.Size(35, 35)
        Me.Label64.TabIndex = 1078
        Me.Label64.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label64.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(543, 318)
        Me.Label63.Margin = New System.Windows.Forms.Padding(0)
        Me.Label63.Name = "GcL63"
        Me.Label63.Size = New System.Drawing.Size(35, 35)
        Me.Label63.TabIndex = 1077
        Me.Label63.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label63.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(509, 318)
        Me.Label62.Margin = New System.Windows.Forms.Padding(0)
        Me.Label62.Name = "GcL62"
        Me.Label62.Size = New System.Drawing.Size(35, 35)
        Me.Label62.TabIndex = 1076
        Me.Label62.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label62.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(475, 318)
        Me.Label61.Margin = New System.Windows.Forms.Padding(0)
        Me.Label61.Name = "GcL61"
        Me.Label61.Size = New System.Drawing.Size(35, 35)
        Me.Label61.TabIndex = 1075
        Me.Label61.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label61.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.White
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(169, 430)
        Me.Label70.Margin = New System.Windows.Forms.Padding(0)
        Me.Label70.Name = "GcL70"
        Me.Label70.Size = New System.Drawing.Size(35, 35)
        Me.Label70.TabIndex = 1094
        Me.Label70.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label70.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.White
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(135, 430)
        Me.Label79.Margin = New System.Windows.Forms.Padding(0)
        Me.Label79.Name = "GcL79"
        Me.Label79.Size = New System.Drawing.Size(35, 35)
        Me.Label79.TabIndex = 1093
        Me.Label79.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label79.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.White
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(101, 430)
        Me.Label78.Margin = New System.Windows.Forms.Padding(0)
        Me.Label78.Name = "GcL78"
        Me.Label78.Size = New System.Drawing.Size(35, 35)
        Me.Label78.TabIndex = 1092
        Me.Label78.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label78.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.White
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(67, 430)
        Me.Label77.Margin = New System.Windows.Forms.Padding(0)
        Me.Label77.Name = "GcL77"
        Me.Label77.Size = New System.Drawing.Size(35, 35)
        Me.Label77.TabIndex = 1091
        Me.Label77.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label77.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.White
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(33, 430)
        Me.Label76.Margin = New System.Windows.Forms.Padding(0)
        Me.Label76.Name = "GcL76"
        Me.Label76.Size = New System.Drawing.Size(35, 35)
        Me.Label76.TabIndex = 1090
        Me.Label76.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label76.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.White
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(169, 396)
        Me.Label75.Margin = New System.Windows.Forms.Padding(0)
        Me.Label75.Name = "GcL75"
        Me.Label75.Size = New System.Drawing.Size(35, 35)
        Me.Label75.TabIndex = 1089
        Me.Label75.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label75.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.White
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(135, 396)
        Me.Label74.Margin = New System.Windows.Forms.Padding(0)
        Me.Label74.Name = "GcL74"
        Me.Label74.Size = New System.Drawing.Size(35, 35)
        Me.Label74.TabIndex = 1088
        Me.Label74.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label74.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(101, 396)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0)
        Me.Label73.Name = "GcL73"
        Me.Label73.Size = New System.Drawing.Size(35, 35)
        Me.Label73.TabIndex = 1087
        Me.Label73.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label73.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.White
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(67, 396)
        Me.Label72.Margin = New System.Windows.Forms.Padding(0)
        Me.Label72.Name = "GcL72"
        Me.Label72.Size = New System.Drawing.Size(35, 35)
        Me.Label72.TabIndex = 1086
        Me.Label72.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label72.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.White
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(33, 396)
        Me.Label71.Margin = New System.Windows.Forms.Padding(0)
        Me.Label71.Name = "GcL71"
        Me.Label71.Size = New System.Drawing.Size(35, 35)
        Me.Label71.TabIndex = 1085
        Me.Label71.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label71.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.White
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(390, 430)
        Me.Label80.Margin = New System.Windows.Forms.Padding(0)
        Me.Label80.Name = "GcL80"
        Me.Label80.Size = New System.Drawing.Size(35, 35)
        Me.Label80.TabIndex = 1104
        Me.Label80.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label80.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.White
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(356, 430)
        Me.Label89.Margin = New System.Windows.Forms.Padding(0)
        Me.Label89.Name = "GcL89"
        Me.Label89.Size = New System.Drawing.Size(35, 35)
        Me.Label89.TabIndex = 1103
        Me.Label89.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label89.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(322, 430)
        Me.Label88.Margin = New System.Windows.Forms.Padding(0)
        Me.Label88.Name = "GcL88"
        Me.Label88.Size = New System.Drawing.Size(35, 35)
        Me.Label88.TabIndex = 1102
        Me.Label88.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label88.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.White
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(288, 430)
        Me.Label87.Margin = New System.Windows.Forms.Padding(0)
        Me.Label87.Name = "GcL87"
        Me.Label87.Size = New System.Drawing.Size(35, 35)
        Me.Label87.TabIndex = 1101
        Me.Label87.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label87.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.White
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(254, 430)
        Me.Label86.Margin = New System.Windows.Forms.Padding(0)
        Me.Label86.Name = "GcL86"
        Me.Label86.Size = New System.Drawing.Size(35, 35)
        Me.Label86.TabIndex = 1100
        Me.Label86.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label86.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.White
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(390, 396)
        Me.Label85.Margin = New System.Windows.Forms.Padding(0)
        Me.Label85.Name = "GcL85"
        Me.Label85.Size = New System.Drawing.Size(35, 35)
        Me.Label85.TabIndex = 1099
        Me.Label85.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label85.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.White
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(356, 396)
        Me.Label84.Margin = New System.Windows.Forms.Padding(0)
        Me.Label84.Name = "GcL84"
        Me.Label84.Size = New System.Drawing.Size(35, 35)
        Me.Label84.TabIndex = 1098
        Me.Label84.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label84.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.White
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(322, 396)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "GcL83"
        Me.Label83.Size = New System.Drawing.Size(35, 35)
        Me.Label83.TabIndex = 1097
        Me.Label83.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label83.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.White
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(288, 396)
        Me.Label82.Margin = New System.Windows.Forms.Padding(0)
        Me.Label82.Name = "GcL82"
        Me.Label82.Size = New System.Drawing.Size(35, 35)
        Me.Label82.TabIndex = 1096
        Me.Label82.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label82.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(254, 396)
        Me.Label81.Margin = New System.Windows.Forms.Padding(0)
        Me.Label81.Name = "GcL81"
        Me.Label81.Size = New System.Drawing.Size(35, 35)
        Me.Label81.TabIndex = 1095
        Me.Label81.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label81.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.White
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(611, 430)
        Me.Label90.Margin = New System.Windows.Forms.Padding(0)
        Me.Label90.Name = "GcL90"
        Me.Label90.Size = New System.Drawing.Size(35, 35)
        Me.Label90.TabIndex = 1114
        Me.Label90.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label90.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.White
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(577, 430)
        Me.Label99.Margin = New System.Windows.Forms.Padding(0)
        Me.Label99.Name = "GcL99"
        Me.Label99.Size = New System.Drawing.Size(35, 35)
        Me.Label99.TabIndex = 1113
        Me.Label99.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label99.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.White
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(543, 430)
        Me.Label98.Margin = New System.Windows.Forms.Padding(0)
        Me.Label98.Name = "GcL98"
        Me.Label98.Size = New System.Drawing.Size(35, 35)
        Me.Label98.TabIndex = 1112
        Me.Label98.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label98.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.White
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(509, 430)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "GcL97"
        Me.Label97.Size = New System.Drawing.Size(35, 35)
        Me.Label97.TabIndex = 1111
        Me.Label97.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label97.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.White
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(475, 430)
        Me.Label96.Margin = New System.Windows.Forms.Padding(0)
        Me.Label96.Name = "GcL96"
        Me.Label96.Size = New System.Drawing.Size(35, 35)
        Me.Label96.TabIndex = 1110
        Me.Label96.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label96.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.White
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(611, 396)
        Me.Label95.Margin = New System.Windows.Forms.Padding(0)
        Me.Label95.Name = "GcL95"
        Me.Label95.Size = New System.Drawing.Size(35, 35)
        Me.Label95.TabIndex = 1109
        Me.Label95.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label95.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.White
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(577, 396)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "GcL94"
        Me.Label94.Size = New System.Drawing.Size(35, 35)
        Me.Label94.TabIndex = 1108
        Me.Label94.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label94.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.White
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(543, 396)
        Me.Label93.Margin = New System.Windows.Forms.Padding(0)
        Me.Label93.Name = "GcL93"
        Me.Label93.Size = New System.Drawing.Size(35, 35)
        Me.Label93.TabIndex = 1107
        Me.Label93.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label93.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.White
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(509, 396)
        Me.Label92.Margin = New System.Windows.Forms.Padding(0)
        Me.Label92.Name = "GcL92"
        Me.Label92.Size = New System.Drawing.Size(35, 35)
        Me.Label92.TabIndex = 1106
        Me.Label92.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label92.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.White
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(475, 396)
        Me.Label91.Margin = New System.Windows.Forms.Padding(0)
        Me.Label91.Name = "GcL91"
        Me.Label91.Size = New System.Drawing.Size(35, 35)
        Me.Label91.TabIndex = 1105
        Me.Label91.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label91.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Speaker
        '
        Me.Speaker.Event_EndInputStream = True
        Me.Speaker.Location = New System.Drawing.Point(39, 23)
        Me.Speaker.Name = "DTtts1"
        Me.Speaker.Size = New System.Drawing.Size(258, 65)
        Me.Speaker.Speed = 4
        Me.Speaker.StreamFormat = CreateSystem.DTalker.DTtts.SpeechAudioFormatType.SAFT48kHz16BitStereo
        Me.Speaker.TabIndex = 1115
        Me.Speaker.Visible = False
        Me.Speaker.VoiceName = "けいこ"
        Me.Speaker.Volume = 10
        '
        'MinusLabel4
        '
        Me.MinusLabel4.BackColor = System.Drawing.Color.White
        Me.MinusLabel4.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MinusLabel4.Location = New System.Drawing.Point(779, 311)
        Me.MinusLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.MinusLabel4.Name = "GcLM4"
        Me.MinusLabel4.Size = New System.Drawing.Size(84, 15)
        Me.MinusLabel4.TabIndex = 1137
        Me.MinusLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MinusLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'CountLabel3
        '
        Me.CountLabel3.BackColor = System.Drawing.Color.Red
        Me.CountLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CountLabel3.ForeColor = System.Drawing.Color.White
        Me.CountLabel3.Location = New System.Drawing.Point(712, 275)
        Me.CountLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.CountLabel3.Name = "GcLC3"
        Me.CountLabel3.Size = New System.Drawing.Size(45, 18)
        Me.CountLabel3.TabIndex = 1135
        Me.CountLabel3.Text = "クリア"
        Me.CountLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CountLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.CountLabel3.Visible = False
        '
        'CountLabel2
        '
        Me.CountLabel2.BackColor = System.Drawing.Color.Red
        Me.CountLabel2.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CountLabel2.ForeColor = System.Drawing.Color.White
        Me.CountLabel2.Location = New System.Drawing.Point(712, 230)
        Me.CountLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.CountLabel2.Name = "GcLC2"
        Me.CountLabel2.Size = New System.Drawing.Size(45, 18)
        Me.CountLabel2.TabIndex = 1134
        Me.CountLabel2.Text = "クリア"
        Me.CountLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CountLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.CountLabel2.Visible = False
        '
        'CountLabel1
        '
        Me.CountLabel1.BackColor = System.Drawing.Color.Red
        Me.CountLabel1.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CountLabel1.ForeColor = System.Drawing.Color.White
        Me.CountLabel1.Location = New System.Drawing.Point(712, 185)
        Me.CountLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.CountLabel1.Name = "GcLC1"
        Me.CountLabel1.Size = New System.Drawing.Size(45, 18)
        Me.CountLabel1.TabIndex = 1133
        Me.CountLabel1.Text = "クリア"
        Me.CountLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CountLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.CountLabel1.Visible = False
        '
        'MinusLabel3
        '
        Me.MinusLabel3.BackColor = System.Drawing.Color.White
        Me.MinusLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MinusLabel3.Location = New System.Drawing.Point(688, 311)
        Me.MinusLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.MinusLabel3.Name = "GcLM3"
        Me.MinusLabel3.Size = New System.Drawing.Size(84, 15)
        Me.MinusLabel3.TabIndex = 1132
        Me.MinusLabel3.Text = "さいこうタイム"
        Me.MinusLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MinusLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLline3.TabIndex = 1131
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
        Me.GcLline2.TabIndex = 1130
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
        Me.GcLline1.TabIndex = 1129
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'PictureOutput3
        '
        Me.PictureOutput3.Image = My.Resources.Resources.王冠小_銅
        Me.PictureOutput3.Location = New System.Drawing.Point(680, 268)
        Me.PictureOutput3.Name = "PicOu3"
        Me.PictureOutput3.Size = New System.Drawing.Size(30, 30)
        Me.PictureOutput3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureOutput3.TabIndex = 1128
        Me.PictureOutput3.TabStop = False
        '
        'PictureOutput2
        '
        Me.PictureOutput2.Image = My.Resources.Resources.王冠小_銀
        Me.PictureOutput2.Location = New System.Drawing.Point(680, 223)
        Me.PictureOutput2.Name = "PicOu2"
        Me.PictureOutput2.Size = New System.Drawing.Size(30, 30)
        Me.PictureOutput2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureOutput2.TabIndex = 1127
        Me.PictureOutput2.TabStop = False
        '
        'PictureOutput1
        '
        Me.PictureOutput1.Image = My.Resources.Resources.王冠小_金
        Me.PictureOutput1.Location = New System.Drawing.Point(680, 178)
        Me.PictureOutput1.Name = "PicOu1"
        Me.PictureOutput1.Size = New System.Drawing.Size(30, 30)
        Me.PictureOutput1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureOutput1.TabIndex = 1126
        Me.PictureOutput1.TabStop = False
        '
        'GcLBTime
        '
        Me.GcLBTime.BackColor = System.Drawing.Color.White
        Me.GcLBTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLBTime.Location = New System.Drawing.Point(695, 323)
        Me.GcLBTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLBTime.Name = "GcLBTime"
        Me.GcLBTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLBTime.TabIndex = 1125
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
        Me.GcLTime3.TabIndex = 1124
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
        Me.GcLTime2.TabIndex = 1123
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
        Me.GcLTime1.TabIndex = 1122
        Me.GcLTime1.Text = "0.00秒"
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MarkLabel2
        '
        Me.MarkLabel2.BackColor = System.Drawing.Color.White
        Me.MarkLabel2.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel2.Location = New System.Drawing.Point(674, 151)
        Me.MarkLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.MarkLabel2.Name = "GcLM2"
        Me.MarkLabel2.Size = New System.Drawing.Size(189, 20)
        Me.MarkLabel2.TabIndex = 1121
        Me.MarkLabel2.Text = "かくとくをめざそう"
        Me.MarkLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MarkLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MarkLabel1
        '
        Me.MarkLabel1.BackColor = System.Drawing.Color.White
        Me.MarkLabel1.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel1.Location = New System.Drawing.Point(674, 132)
        Me.MarkLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.MarkLabel1.Name = "GcLM1"
        Me.MarkLabel1.Size = New System.Drawing.Size(189, 20)
        Me.MarkLabel1.TabIndex = 1120
        Me.MarkLabel1.Text = "きんのおうかん"
        Me.MarkLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MarkLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'WrongMarkLabel
        '
        Me.WrongMarkLabel.BackColor = System.Drawing.Color.White
        Me.WrongMarkLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WrongMarkLabel.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WrongMarkLabel.Location = New System.Drawing.Point(670, 125)
        Me.WrongMarkLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.WrongMarkLabel.Name = "GcLW"
        Me.WrongMarkLabel.Size = New System.Drawing.Size(200, 240)
        Me.WrongMarkLabel.TabIndex = 1119
        Me.WrongMarkLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.WrongMarkLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLTime
        '
        Me.GcLTime.BackColor = System.Drawing.Color.White
        Me.GcLTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime.Location = New System.Drawing.Point(475, 484)
        Me.GcLTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime.Name = "GcLTime"
        Me.GcLTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime.TabIndex = 1117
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
        Me.GcLabel2.TabIndex = 1116
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLline4.TabIndex = 1138
        Me.GcLline4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'f九九トレ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcLline4)
        Me.Controls.Add(Me.GcButtonDecide)
        Me.Controls.Add(Me.GcButtonneNextQ)
        Me.Controls.Add(Me.CountLabel1)
        Me.Controls.Add(Me.CountLabel2)
        Me.Controls.Add(Me.CountLabel3)
        Me.Controls.Add(Me.MinusLabel3)
        Me.Controls.Add(Me.MinusLabel4)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.Speaker)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.GcL30)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.GcL20)
        Me.Controls.Add(Me.GcL29)
        Me.Controls.Add(Me.GcL28)
        Me.Controls.Add(Me.GcL27)
        Me.Controls.Add(Me.GcL26)
        Me.Controls.Add(Me.GcL25)
        Me.Controls.Add(Me.GcL24)
        Me.Controls.Add(Me.GcL23)
        Me.Controls.Add(Me.GcL22)
        Me.Controls.Add(Me.GcL21)
        Me.Controls.Add(Me.GcL10)
        Me.Controls.Add(Me.GcL19)
        Me.Controls.Add(Me.GcL18)
        Me.Controls.Add(Me.GcL17)
        Me.Controls.Add(Me.GcL16)
        Me.Controls.Add(Me.GcL15)
        Me.Controls.Add(Me.GcL14)
        Me.Controls.Add(Me.GcL13)
        Me.Controls.Add(Me.GcL12)
        Me.Controls.Add(Me.GcL11)
        Me.Controls.Add(Me.GcL3)
        Me.Controls.Add(Me.GcL2)
        Me.Controls.Add(Me.GcL1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GcSu2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GcSu1)
        Me.Controls.Add(Me.GcShape)
        Me.Controls.Add(Me.GcShapeHome)
        Me.Controls.Add(Me.GcLabelBatu)
        Me.Controls.Add(Me.GcLabelMaru)
        Me.Controls.Add(Me.GcButtonCalculatorDel)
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
        Me.Controls.Add(Me.GcNum)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcLabel)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.PictureOutput3)
        Me.Controls.Add(Me.PictureOutput2)
        Me.Controls.Add(Me.PictureOutput1)
        Me.Controls.Add(Me.GcLTime1)
        Me.Controls.Add(Me.MarkLabel2)
        Me.Controls.Add(Me.MarkLabel1)
        Me.Controls.Add(Me.GcLline3)
        Me.Controls.Add(Me.GcLline2)
        Me.Controls.Add(Me.GcLline1)
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLTime2)
        Me.Controls.Add(Me.GcLTime3)
        Me.Controls.Add(Me.GcLBTime)
        Me.Controls.Add(Me.WrongMarkLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f九九トレ"
        Me.Text = "f九九トレ"
        CType(Me.GcNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureOutput3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureOutput2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureOutput1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
