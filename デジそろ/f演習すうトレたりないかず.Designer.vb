<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f演習すうトレたりないかず
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f演習すうトレたりないかず))
        Me.NewRecordLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabelBatu = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMaru = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonneNextQ = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.AnswerInput = New GrapeCity.Win.Editors.GcNumber(Me.components)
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
        Me.ClearBadge3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ClearBadge2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ClearBadge1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.BestTimeTitleLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CrownBronzePicture = New System.Windows.Forms.PictureBox()
        Me.CrownSilverPicture = New System.Windows.Forms.PictureBox()
        Me.CrownGoldPicture = New System.Windows.Forms.PictureBox()
        Me.GcLBTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AimLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GoldCrownLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.ResultBox = New GrapeCity.Win.Buttons.GcLabel()
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot19 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot18 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot17 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot16 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot12 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.AnswerSlot14 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerSlot13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelLv = New GrapeCity.Win.Buttons.GcLabel()
        CType(Me.AnswerInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CrownBronzePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CrownSilverPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CrownGoldPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NewRecordLabel
        '
        Me.NewRecordLabel.BackColor = System.Drawing.Color.White
        Me.NewRecordLabel.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NewRecordLabel.Location = New System.Drawing.Point(779, 311)
        Me.NewRecordLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.NewRecordLabel.Name = "NewRecordLabel"
        Me.NewRecordLabel.Size = New System.Drawing.Size(84, 15)
        Me.NewRecordLabel.TabIndex = 1016
        Me.NewRecordLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.NewRecordLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcLabelBatu.Location = New System.Drawing.Point(674, 392)
        Me.GcLabelBatu.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelBatu.Name = "GcLabelBatu"
        Me.GcLabelBatu.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelBatu.TabIndex = 1014
        Me.GcLabelBatu.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabelBatu.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        Me.GcLabelBatu.Visible = False
        '
        'GcLabelMaru
        '
        Me.GcLabelMaru.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelMaru.Image = My.Resources.Resources.マル
        Me.GcLabelMaru.Location = New System.Drawing.Point(674, 394)
        Me.GcLabelMaru.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMaru.Name = "GcLabelMaru"
        Me.GcLabelMaru.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelMaru.TabIndex = 1013
        Me.GcLabelMaru.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabelMaru.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcButtonneNextQ.Location = New System.Drawing.Point(672, 337)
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
        'AnswerInput
        '
        Me.AnswerInput.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.AnswerInput.Fields.IntegerPart.MinDigits = 1
        Me.AnswerInput.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.AnswerInput.HideSelection = False
        Me.AnswerInput.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.AnswerInput.Location = New System.Drawing.Point(670, 388)
        Me.AnswerInput.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.AnswerInput.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.KeepText
        Me.AnswerInput.MaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.AnswerInput.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.AnswerInput.Name = "AnswerInput"
        Me.GcShortcut1.SetShortcuts(Me.AnswerInput, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, (System.Windows.Forms.Keys.Enter Or System.Windows.Forms.Keys.Control)}, New Object() {Me.AnswerInput, Me.AnswerInput, Me.AnswerInput, Me.AnswerInput}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.AnswerInput.ShowRecommendedValue = True
        Me.AnswerInput.Size = New System.Drawing.Size(200, 40)
        Me.AnswerInput.TabIndex = 978
        Me.AnswerInput.Visible = False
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
        Me.GcButtonDecide.Location = New System.Drawing.Point(672, 337)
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
        Me.GcButtonCalculator.Location = New System.Drawing.Point(827, 333)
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
        Me.GcButtonCalculator9.Location = New System.Drawing.Point(764, 208)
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
        Me.GcButtonCalculator8.Location = New System.Drawing.Point(733, 208)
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
        Me.GcButtonCalculator7.Location = New System.Drawing.Point(702, 208)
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
        Me.GcButtonCalculator6.Location = New System.Drawing.Point(764, 239)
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
        Me.GcButtonCalculator5.Location = New System.Drawing.Point(733, 239)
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
        Me.GcButtonCalculator4.Location = New System.Drawing.Point(702, 239)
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
        Me.GcButtonCalculator3.Location = New System.Drawing.Point(764, 270)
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
        Me.GcButtonCalculator2.Location = New System.Drawing.Point(733, 270)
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
        Me.GcButtonCalculator1.Location = New System.Drawing.Point(702, 270)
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
        Me.GcButtonCalculatorPoint.Location = New System.Drawing.Point(764, 301)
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
        Me.GcButtonCalculator0.Location = New System.Drawing.Point(733, 301)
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
        Me.GcButtonCalculatorMminus.Location = New System.Drawing.Point(702, 301)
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
        'ClearBadge3
        '
        Me.ClearBadge3.BackColor = System.Drawing.Color.Red
        Me.ClearBadge3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ClearBadge3.ForeColor = System.Drawing.Color.White
        Me.ClearBadge3.Location = New System.Drawing.Point(712, 275)
        Me.ClearBadge3.Margin = New System.Windows.Forms.Padding(0)
        Me.ClearBadge3.Name = "ClearBadge3"
        Me.ClearBadge3.Size = New System.Drawing.Size(45, 18)
        Me.ClearBadge3.TabIndex = 996
        Me.ClearBadge3.Text = "クリア"
        Me.ClearBadge3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.ClearBadge3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        Me.ClearBadge3.Visible = False
        '
        'ClearBadge2
        '
        Me.ClearBadge2.BackColor = System.Drawing.Color.Red
        Me.ClearBadge2.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ClearBadge2.ForeColor = System.Drawing.Color.White
        Me.ClearBadge2.Location = New System.Drawing.Point(712, 230)
        Me.ClearBadge2.Margin = New System.Windows.Forms.Padding(0)
        Me.ClearBadge2.Name = "ClearBadge2"
        Me.ClearBadge2.Size = New System.Drawing.Size(45, 18)
        Me.ClearBadge2.TabIndex = 995
        Me.ClearBadge2.Text = "クリア"
        Me.ClearBadge2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.ClearBadge2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        Me.ClearBadge2.Visible = False
        '
        'ClearBadge1
        '
        Me.ClearBadge1.BackColor = System.Drawing.Color.Red
        Me.ClearBadge1.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ClearBadge1.ForeColor = System.Drawing.Color.White
        Me.ClearBadge1.Location = New System.Drawing.Point(712, 185)
        Me.ClearBadge1.Margin = New System.Windows.Forms.Padding(0)
        Me.ClearBadge1.Name = "ClearBadge1"
        Me.ClearBadge1.Size = New System.Drawing.Size(45, 18)
        Me.ClearBadge1.TabIndex = 994
        Me.ClearBadge1.Text = "クリア"
        Me.ClearBadge1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.ClearBadge1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        Me.ClearBadge1.Visible = False
        '
        'BestTimeTitleLabel
        '
        Me.BestTimeTitleLabel.BackColor = System.Drawing.Color.White
        Me.BestTimeTitleLabel.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BestTimeTitleLabel.Location = New System.Drawing.Point(688, 311)
        Me.BestTimeTitleLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.BestTimeTitleLabel.Name = "BestTimeTitleLabel"
        Me.BestTimeTitleLabel.Size = New System.Drawing.Size(84, 15)
        Me.BestTimeTitleLabel.TabIndex = 993
        Me.BestTimeTitleLabel.Text = "さいこうタイム"
        Me.BestTimeTitleLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.BestTimeTitleLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcLline4.TabIndex = 992
        Me.GcLline4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLline4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcLline3.TabIndex = 991
        Me.GcLline3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLline3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcLline2.TabIndex = 990
        Me.GcLline2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLline2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcLline1.TabIndex = 989
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'CrownBronzePicture
        '
        Me.CrownBronzePicture.Image = My.Resources.Resources.王冠小_銅
        Me.CrownBronzePicture.Location = New System.Drawing.Point(680, 268)
        Me.CrownBronzePicture.Name = "CrownBronzePicture"
        Me.CrownBronzePicture.Size = New System.Drawing.Size(30, 30)
        Me.CrownBronzePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CrownBronzePicture.TabIndex = 988
        Me.CrownBronzePicture.TabStop = False
        '
        'CrownSilverPicture
        '
        Me.CrownSilverPicture.Image = My.Resources.Resources.王冠小_銀
        Me.CrownSilverPicture.Location = New System.Drawing.Point(680, 223)
        Me.CrownSilverPicture.Name = "CrownSilverPicture"
        Me.CrownSilverPicture.Size = New System.Drawing.Size(30, 30)
        Me.CrownSilverPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CrownSilverPicture.TabIndex = 987
        Me.CrownSilverPicture.TabStop = False
        '
        'CrownGoldPicture
        '
        Me.CrownGoldPicture.Image = My.Resources.Resources.王冠小_金
        Me.CrownGoldPicture.Location = New System.Drawing.Point(680, 178)
        Me.CrownGoldPicture.Name = "CrownGoldPicture"
        Me.CrownGoldPicture.Size = New System.Drawing.Size(30, 30)
        Me.CrownGoldPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CrownGoldPicture.TabIndex = 986
        Me.CrownGoldPicture.TabStop = False
        '
        'GcLBTime
        '
        Me.GcLBTime.BackColor = System.Drawing.Color.White
        Me.GcLBTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLBTime.Location = New System.Drawing.Point(695, 323)
        Me.GcLBTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLBTime.Name = "GcLBTime"
        Me.GcLBTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLBTime.TabIndex = 985
        Me.GcLBTime.Text = "0.00秒"
        Me.GcLBTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLBTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcLTime3
        '
        Me.GcLTime3.BackColor = System.Drawing.Color.White
        Me.GcLTime3.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime3.Location = New System.Drawing.Point(695, 268)
        Me.GcLTime3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime3.Name = "GcLTime3"
        Me.GcLTime3.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime3.TabIndex = 984
        Me.GcLTime3.Text = "0.00秒"
        Me.GcLTime3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcLTime2
        '
        Me.GcLTime2.BackColor = System.Drawing.Color.White
        Me.GcLTime2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime2.Location = New System.Drawing.Point(695, 223)
        Me.GcLTime2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime2.Name = "GcLTime2"
        Me.GcLTime2.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime2.TabIndex = 983
        Me.GcLTime2.Text = "0.00秒"
        Me.GcLTime2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcLTime1
        '
        Me.GcLTime1.BackColor = System.Drawing.Color.White
        Me.GcLTime1.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime1.Location = New System.Drawing.Point(695, 178)
        Me.GcLTime1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime1.Name = "GcLTime1"
        Me.GcLTime1.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime1.TabIndex = 982
        Me.GcLTime1.Text = "0.00秒"
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AimLabel
        '
        Me.AimLabel.BackColor = System.Drawing.Color.White
        Me.AimLabel.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AimLabel.Location = New System.Drawing.Point(674, 151)
        Me.AimLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.AimLabel.Name = "AimLabel"
        Me.AimLabel.Size = New System.Drawing.Size(189, 20)
        Me.AimLabel.TabIndex = 981
        Me.AimLabel.Text = "かくとくをめざそう"
        Me.AimLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AimLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GoldCrownLabel
        '
        Me.GoldCrownLabel.BackColor = System.Drawing.Color.White
        Me.GoldCrownLabel.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GoldCrownLabel.Location = New System.Drawing.Point(674, 132)
        Me.GoldCrownLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.GoldCrownLabel.Name = "GoldCrownLabel"
        Me.GoldCrownLabel.Size = New System.Drawing.Size(189, 20)
        Me.GoldCrownLabel.TabIndex = 980
        Me.GoldCrownLabel.Text = "きんのおうかん"
        Me.GoldCrownLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GoldCrownLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'ResultBox
        '
        Me.ResultBox.BackColor = System.Drawing.Color.White
        Me.ResultBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultBox.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResultBox.Location = New System.Drawing.Point(670, 125)
        Me.ResultBox.Margin = New System.Windows.Forms.Padding(0)
        Me.ResultBox.Name = "ResultBox"
        Me.ResultBox.Size = New System.Drawing.Size(200, 240)
        Me.ResultBox.TabIndex = 979
        Me.ResultBox.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.ResultBox.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcButtonAgainB.Location = New System.Drawing.Point(670, 383)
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
        Me.GcLabel.Location = New System.Drawing.Point(0, 101)
        Me.GcLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel.Name = "GcLabel"
        Me.GcLabel.Size = New System.Drawing.Size(960, 20)
        Me.GcLabel.TabIndex = 975
        Me.GcLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcLTime
        '
        Me.GcLTime.BackColor = System.Drawing.Color.White
        Me.GcLTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime.Location = New System.Drawing.Point(475, 484)
        Me.GcLTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime.Name = "GcLTime"
        Me.GcLTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime.TabIndex = 974
        Me.GcLTime.Text = "0.00秒"
        Me.GcLTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcLabel2.TabIndex = 973
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot10
        '
        Me.AnswerSlot10.BackColor = System.Drawing.Color.White
        Me.AnswerSlot10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerSlot10.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot10.Location = New System.Drawing.Point(576, 194)
        Me.AnswerSlot10.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot10.Name = "AnswerSlot10"
        Me.AnswerSlot10.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot10.TabIndex = 963
        Me.AnswerSlot10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot9
        '
        Me.AnswerSlot9.BackColor = System.Drawing.Color.White
        Me.AnswerSlot9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerSlot9.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot9.Location = New System.Drawing.Point(507, 194)
        Me.AnswerSlot9.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot9.Name = "AnswerSlot9"
        Me.AnswerSlot9.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot9.TabIndex = 962
        Me.AnswerSlot9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot8
        '
        Me.AnswerSlot8.BackColor = System.Drawing.Color.White
        Me.AnswerSlot8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerSlot8.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot8.Location = New System.Drawing.Point(438, 194)
        Me.AnswerSlot8.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot8.Name = "AnswerSlot8"
        Me.AnswerSlot8.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot8.TabIndex = 961
        Me.AnswerSlot8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot7
        '
        Me.AnswerSlot7.BackColor = System.Drawing.Color.White
        Me.AnswerSlot7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerSlot7.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot7.Location = New System.Drawing.Point(369, 194)
        Me.AnswerSlot7.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot7.Name = "AnswerSlot7"
        Me.AnswerSlot7.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot7.TabIndex = 960
        Me.AnswerSlot7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot6
        '
        Me.AnswerSlot6.BackColor = System.Drawing.Color.White
        Me.AnswerSlot6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerSlot6.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot6.Location = New System.Drawing.Point(300, 194)
        Me.AnswerSlot6.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot6.Name = "AnswerSlot6"
        Me.AnswerSlot6.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot6.TabIndex = 959
        Me.AnswerSlot6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot5
        '
        Me.AnswerSlot5.BackColor = System.Drawing.Color.White
        Me.AnswerSlot5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerSlot5.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot5.Location = New System.Drawing.Point(576, 125)
        Me.AnswerSlot5.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot5.Name = "AnswerSlot5"
        Me.AnswerSlot5.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot5.TabIndex = 958
        Me.AnswerSlot5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot4
        '
        Me.AnswerSlot4.BackColor = System.Drawing.Color.White
        Me.AnswerSlot4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerSlot4.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot4.Location = New System.Drawing.Point(507, 125)
        Me.AnswerSlot4.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot4.Name = "AnswerSlot4"
        Me.AnswerSlot4.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot4.TabIndex = 957
        Me.AnswerSlot4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot3
        '
        Me.AnswerSlot3.BackColor = System.Drawing.Color.White
        Me.AnswerSlot3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerSlot3.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot3.Location = New System.Drawing.Point(438, 125)
        Me.AnswerSlot3.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot3.Name = "AnswerSlot3"
        Me.AnswerSlot3.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot3.TabIndex = 956
        Me.AnswerSlot3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot2
        '
        Me.AnswerSlot2.BackColor = System.Drawing.Color.White
        Me.AnswerSlot2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerSlot2.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot2.Location = New System.Drawing.Point(369, 125)
        Me.AnswerSlot2.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot2.Name = "AnswerSlot2"
        Me.AnswerSlot2.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot2.TabIndex = 955
        Me.AnswerSlot2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot1
        '
        Me.AnswerSlot1.BackColor = System.Drawing.Color.White
        Me.AnswerSlot1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerSlot1.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot1.Location = New System.Drawing.Point(300, 125)
        Me.AnswerSlot1.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot1.Name = "AnswerSlot1"
        Me.AnswerSlot1.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot1.TabIndex = 954
        Me.AnswerSlot1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot19
        '
        Me.AnswerSlot19.BackColor = System.Drawing.Color.White
        Me.AnswerSlot19.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot19.Location = New System.Drawing.Point(507, 332)
        Me.AnswerSlot19.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot19.Name = "AnswerSlot19"
        Me.AnswerSlot19.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot19.TabIndex = 972
        Me.AnswerSlot19.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot19.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot18
        '
        Me.AnswerSlot18.BackColor = System.Drawing.Color.White
        Me.AnswerSlot18.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot18.Location = New System.Drawing.Point(438, 332)
        Me.AnswerSlot18.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot18.Name = "AnswerSlot18"
        Me.AnswerSlot18.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot18.TabIndex = 971
        Me.AnswerSlot18.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot18.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot17
        '
        Me.AnswerSlot17.BackColor = System.Drawing.Color.White
        Me.AnswerSlot17.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot17.Location = New System.Drawing.Point(369, 332)
        Me.AnswerSlot17.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot17.Name = "AnswerSlot17"
        Me.AnswerSlot17.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot17.TabIndex = 970
        Me.AnswerSlot17.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot17.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot16
        '
        Me.AnswerSlot16.BackColor = System.Drawing.Color.White
        Me.AnswerSlot16.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot16.Location = New System.Drawing.Point(300, 332)
        Me.AnswerSlot16.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot16.Name = "AnswerSlot16"
        Me.AnswerSlot16.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot16.TabIndex = 969
        Me.AnswerSlot16.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot16.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot15
        '
        Me.AnswerSlot15.BackColor = System.Drawing.Color.White
        Me.AnswerSlot15.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot15.Location = New System.Drawing.Point(576, 263)
        Me.AnswerSlot15.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot15.Name = "AnswerSlot15"
        Me.AnswerSlot15.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot15.TabIndex = 968
        Me.AnswerSlot15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot12
        '
        Me.AnswerSlot12.BackColor = System.Drawing.Color.White
        Me.AnswerSlot12.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot12.Location = New System.Drawing.Point(369, 263)
        Me.AnswerSlot12.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot12.Name = "AnswerSlot12"
        Me.AnswerSlot12.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot12.TabIndex = 965
        Me.AnswerSlot12.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot12.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot11
        '
        Me.AnswerSlot11.BackColor = System.Drawing.Color.White
        Me.AnswerSlot11.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot11.Location = New System.Drawing.Point(300, 263)
        Me.AnswerSlot11.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot11.Name = "AnswerSlot11"
        Me.AnswerSlot11.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot11.TabIndex = 964
        Me.AnswerSlot11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'AnswerSlot14
        '
        Me.AnswerSlot14.BackColor = System.Drawing.Color.White
        Me.AnswerSlot14.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot14.Location = New System.Drawing.Point(507, 263)
        Me.AnswerSlot14.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot14.Name = "AnswerSlot14"
        Me.AnswerSlot14.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot14.TabIndex = 967
        Me.AnswerSlot14.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot14.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'AnswerSlot13
        '
        Me.AnswerSlot13.BackColor = System.Drawing.Color.White
        Me.AnswerSlot13.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerSlot13.Location = New System.Drawing.Point(438, 263)
        Me.AnswerSlot13.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerSlot13.Name = "AnswerSlot13"
        Me.AnswerSlot13.Size = New System.Drawing.Size(70, 70)
        Me.AnswerSlot13.TabIndex = 966
        Me.AnswerSlot13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.AnswerSlot13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcLabelLv
        '
        Me.GcLabelLv.Font = New System.Drawing.Font("メイリオ", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelLv.Location = New System.Drawing.Point(82, 22)
        Me.GcLabelLv.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelLv.Name = "GcLabelLv"
        Me.GcLabelLv.Size = New System.Drawing.Size(190, 22)
        Me.GcLabelLv.TabIndex = 1017
        Me.GcLabelLv.Text = "そろばんのきほん　れべる１1"
        Me.GcLabelLv.TextHAlign = GrapeCity.Win.Common.TextHAlign.Near
        Me.GcLabelLv.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'f演習すうトレたりないかず
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcLabelLv)
        Me.Controls.Add(Me.NewRecordLabel)
        Me.Controls.Add(Me.GcShapeHome)
        Me.Controls.Add(Me.GcLabelBatu)
        Me.Controls.Add(Me.GcLabelMaru)
        Me.Controls.Add(Me.GcButtonneNextQ)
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
        Me.Controls.Add(Me.ClearBadge3)
        Me.Controls.Add(Me.ClearBadge2)
        Me.Controls.Add(Me.ClearBadge1)
        Me.Controls.Add(Me.BestTimeTitleLabel)
        Me.Controls.Add(Me.GcLline4)
        Me.Controls.Add(Me.GcLline3)
        Me.Controls.Add(Me.GcLline2)
        Me.Controls.Add(Me.GcLline1)
        Me.Controls.Add(Me.CrownBronzePicture)
        Me.Controls.Add(Me.CrownSilverPicture)
        Me.Controls.Add(Me.CrownGoldPicture)
        Me.Controls.Add(Me.GcLBTime)
        Me.Controls.Add(Me.GcLTime3)
        Me.Controls.Add(Me.GcLTime2)
        Me.Controls.Add(Me.GcLTime1)
        Me.Controls.Add(Me.AimLabel)
        Me.Controls.Add(Me.GoldCrownLabel)
        Me.Controls.Add(Me.ResultBox)
        Me.Controls.Add(Me.AnswerInput)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcLabel)
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.AnswerSlot10)
        Me.Controls.Add(Me.AnswerSlot9)
        Me.Controls.Add(Me.AnswerSlot8)
        Me.Controls.Add(Me.AnswerSlot7)
        Me.Controls.Add(Me.AnswerSlot6)
        Me.Controls.Add(Me.AnswerSlot5)
        Me.Controls.Add(Me.AnswerSlot4)
        Me.Controls.Add(Me.AnswerSlot3)
        Me.Controls.Add(Me.AnswerSlot2)
        Me.Controls.Add(Me.AnswerSlot1)
        Me.Controls.Add(Me.AnswerSlot19)
        Me.Controls.Add(Me.AnswerSlot18)
        Me.Controls.Add(Me.AnswerSlot17)
        Me.Controls.Add(Me.AnswerSlot16)
        Me.Controls.Add(Me.AnswerSlot15)
        Me.Controls.Add(Me.AnswerSlot12)
        Me.Controls.Add(Me.AnswerSlot11)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.AnswerSlot14)
        Me.Controls.Add(Me.AnswerSlot13)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f演習すうトレたりないかず"
        Me.Text = "f演習すうトレたりないかず"
        CType(Me.AnswerInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CrownBronzePicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CrownSilverPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CrownGoldPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NewRecordLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcShapeHome As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelBatu As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMaru As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonneNextQ As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Public WithEvents AnswerInput As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcButtonCalculatorDel As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonDecide As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator9 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator8 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator7 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator6 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator5 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator4 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator3 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator2 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator1 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculatorPoint As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator0 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculatorMminus As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents ClearBadge3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ClearBadge2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ClearBadge1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents BestTimeTitleLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CrownBronzePicture As System.Windows.Forms.PictureBox
    Friend WithEvents CrownSilverPicture As System.Windows.Forms.PictureBox
    Friend WithEvents CrownGoldPicture As System.Windows.Forms.PictureBox
    Friend WithEvents GcLBTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AimLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GoldCrownLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ResultBox As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents Lname As System.Windows.Forms.Label
    Friend WithEvents GcButtonAgainB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot10 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot9 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot19 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot18 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot17 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot16 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot15 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot12 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot11 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonStartB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents AnswerSlot14 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerSlot13 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelLv As GrapeCity.Win.Buttons.GcLabel
End Class
