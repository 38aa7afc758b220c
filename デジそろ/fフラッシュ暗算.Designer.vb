<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fフラッシュ暗算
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fフラッシュ暗算))
        Me.GcLabelMsg3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMsg2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMsg1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelAnswer = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcNumAnswer = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNum = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcLabelMsg = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMeter = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMonB = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMonS = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelDebug = New GrapeCity.Win.Buttons.GcLabel()
        Me.PicOu = New System.Windows.Forms.PictureBox()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonAgainL = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.PicSoroban = New System.Windows.Forms.PictureBox()
        Me.GcButtonGrade = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabelBatu = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMaru = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonModel = New GrapeCity.Win.Buttons.GcShapeButton()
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
        Me.PicMeter = New System.Windows.Forms.PictureBox()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonneNextQ = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonDecideB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        CType(Me.GcNumAnswer,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.GcNum,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PicOu,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PicSoroban,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PicMeter,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'GcLabelMsg3
        '
        Me.GcLabelMsg3.Font = New System.Drawing.Font("メイリオ", 21!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcLabelMsg3.Location = New System.Drawing.Point(150, 205)
        Me.GcLabelMsg3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMsg3.Name = "GcLabelMsg3"
        Me.GcLabelMsg3.Size = New System.Drawing.Size(499, 40)
        Me.GcLabelMsg3.TabIndex = 328
        Me.GcLabelMsg3.Text = "ぜんもんせいかいの　きんのおうかんをめざそう"
        Me.GcLabelMsg3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMsg3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelMsg3.Visible = false
        '
        'GcLabelMsg2
        '
        Me.GcLabelMsg2.Font = New System.Drawing.Font("メイリオ", 21!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcLabelMsg2.Location = New System.Drawing.Point(150, 165)
        Me.GcLabelMsg2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMsg2.Name = "GcLabelMsg2"
        Me.GcLabelMsg2.Size = New System.Drawing.Size(499, 40)
        Me.GcLabelMsg2.TabIndex = 327
        Me.GcLabelMsg2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMsg2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelMsg2.Visible = false
        '
        'GcLabelMsg1
        '
        Me.GcLabelMsg1.Font = New System.Drawing.Font("メイリオ", 21!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcLabelMsg1.Location = New System.Drawing.Point(150, 125)
        Me.GcLabelMsg1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMsg1.Name = "GcLabelMsg1"
        Me.GcLabelMsg1.Size = New System.Drawing.Size(499, 40)
        Me.GcLabelMsg1.TabIndex = 326
        Me.GcLabelMsg1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMsg1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelMsg1.Visible = false
        '
        'GcLabelAnswer
        '
        Me.GcLabelAnswer.Font = New System.Drawing.Font("メイリオ", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcLabelAnswer.Location = New System.Drawing.Point(510, 253)
        Me.GcLabelAnswer.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelAnswer.Name = "GcLabelAnswer"
        Me.GcLabelAnswer.Size = New System.Drawing.Size(42, 19)
        Me.GcLabelAnswer.TabIndex = 323
        Me.GcLabelAnswer.Text = "こたえ"
        Me.GcLabelAnswer.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelAnswer.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelAnswer.Visible = false
        '
        'GcNumAnswer
        '
        Me.GcNumAnswer.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumAnswer.Fields.IntegerPart.MinDigits = 1
        Me.GcNumAnswer.Font = New System.Drawing.Font("soloburn", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0,Byte))
        Me.GcNumAnswer.HideSelection = false
        Me.GcNumAnswer.Location = New System.Drawing.Point(506, 245)
        Me.GcNumAnswer.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.GcNumAnswer.Name = "GcNumAnswer"
        Me.GcNumAnswer.Padding = New System.Windows.Forms.Padding(1, 1, 10, 1)
        Me.GcNumAnswer.ReadOnly = true
        Me.GcNumAnswer.ShowRecommendedValue = true
        Me.GcNumAnswer.Size = New System.Drawing.Size(250, 35)
        Me.GcNumAnswer.TabIndex = 322
        Me.GcNumAnswer.TabStop = false
        Me.GcNumAnswer.Visible = false
        '
        'GcNum
        '
        Me.GcNum.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNum.Fields.IntegerPart.MinDigits = 1
        Me.GcNum.Font = New System.Drawing.Font("soloburn", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0,Byte))
        Me.GcNum.HideSelection = false
        Me.GcNum.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.GcNum.Location = New System.Drawing.Point(362, 190)
        Me.GcNum.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.GcNum.Name = "GcNum"
        Me.GcNum.Padding = New System.Windows.Forms.Padding(1, 1, 10, 1)
        Me.GcShortcut1.SetShortcuts(Me.GcNum, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter),System.Windows.Forms.Keys)}, New Object() {Me.GcNum, Me.GcNum, Me.GcNum, Me.GcNum}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.GcNum.ShowRecommendedValue = true
        Me.GcNum.Size = New System.Drawing.Size(250, 40)
        Me.GcNum.TabIndex = 299
        Me.GcNum.Visible = false
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 50)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 292
        Me.Lname.Text = "よみあげざん　レベル１"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GcLabelMsg
        '
        Me.GcLabelMsg.Font = New System.Drawing.Font("メイリオ", 21!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcLabelMsg.Location = New System.Drawing.Point(0, 140)
        Me.GcLabelMsg.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMsg.Name = "GcLabelMsg"
        Me.GcLabelMsg.Size = New System.Drawing.Size(960, 35)
        Me.GcLabelMsg.TabIndex = 293
        Me.GcLabelMsg.Text = "５もんせいかいすると　レベル１クリア"
        Me.GcLabelMsg.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMsg.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLabelMeter
        '
        Me.GcLabelMeter.Font = New System.Drawing.Font("メイリオ", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcLabelMeter.ForeColor = System.Drawing.Color.Black
        Me.GcLabelMeter.Location = New System.Drawing.Point(0, 311)
        Me.GcLabelMeter.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMeter.Name = "GcLabelMeter"
        Me.GcLabelMeter.Size = New System.Drawing.Size(960, 29)
        Me.GcLabelMeter.TabIndex = 319
        Me.GcLabelMeter.Text = "せいかいメーター"
        Me.GcLabelMeter.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMeter.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLabelMonB
        '
        Me.GcLabelMonB.BackColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.GcLabelMonB.Font = New System.Drawing.Font("soloburn", 115!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcLabelMonB.ForeColor = System.Drawing.Color.Lime
        Me.GcLabelMonB.Location = New System.Drawing.Point(90, 93)
        Me.GcLabelMonB.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMonB.Name = "GcLabelMonB"
        Me.GcLabelMonB.Size = New System.Drawing.Size(780, 398)
        Me.GcLabelMonB.TabIndex = 330
        Me.GcLabelMonB.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMonB.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelMonB.Visible = false
        '
        'GcLabelMonS
        '
        Me.GcLabelMonS.BackColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.GcLabelMonS.Font = New System.Drawing.Font("soloburn", 70!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcLabelMonS.ForeColor = System.Drawing.Color.Lime
        Me.GcLabelMonS.Location = New System.Drawing.Point(90, 140)
        Me.GcLabelMonS.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMonS.Name = "GcLabelMonS"
        Me.GcLabelMonS.Size = New System.Drawing.Size(400, 140)
        Me.GcLabelMonS.TabIndex = 331
        Me.GcLabelMonS.Text = "1,234"
        Me.GcLabelMonS.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMonS.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelMonS.Visible = false
        '
        'GcLabelDebug
        '
        Me.GcLabelDebug.Font = New System.Drawing.Font("メイリオ", 15!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcLabelDebug.Location = New System.Drawing.Point(779, 491)
        Me.GcLabelDebug.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelDebug.Name = "GcLabelDebug"
        Me.GcLabelDebug.Size = New System.Drawing.Size(150, 40)
        Me.GcLabelDebug.TabIndex = 364
        Me.GcLabelDebug.TextHAlign = GrapeCity.Win.Common.TextHAlign.Left
        Me.GcLabelDebug.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelDebug.Visible = false
        '
        'PicOu
        '
        Me.PicOu.Image = My.Resources.Resources.王冠大_緑
        Me.PicOu.Location = New System.Drawing.Point(650, 108)
        Me.PicOu.Name = "PicOu"
        Me.PicOu.Size = New System.Drawing.Size(125, 125)
        Me.PicOu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu.TabIndex = 325
        Me.PicOu.TabStop = false
        Me.PicOu.Visible = false
        '
        'GcButtonAgainB
        '
        Me.GcButtonAgainB.ActiveImage = CType(resources.GetObject("GcButtonAgainB.ActiveImage"),System.Drawing.Image)
        Me.GcButtonAgainB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonAgainB.DisableImage = CType(resources.GetObject("GcButtonAgainB.DisableImage"),System.Drawing.Image)
        Me.GcButtonAgainB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonAgainB.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonAgainB.ForeColor = System.Drawing.Color.White
        Me.GcButtonAgainB.HoverImage = CType(resources.GetObject("GcButtonAgainB.HoverImage"),System.Drawing.Image)
        Me.GcButtonAgainB.Location = New System.Drawing.Point(380, 250)
        Me.GcButtonAgainB.Name = "GcButtonAgainB"
        Me.GcButtonAgainB.NormalImage = CType(resources.GetObject("GcButtonAgainB.NormalImage"),System.Drawing.Image)
        Me.GcButtonAgainB.PressedImage = CType(resources.GetObject("GcButtonAgainB.PressedImage"),System.Drawing.Image)
        Me.GcButtonAgainB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonAgainB.TabIndex = 324
        Me.GcButtonAgainB.TabStop = false
        Me.GcButtonAgainB.Text = "もういちど"
        Me.GcButtonAgainB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainB.UseVisualStyleBackColor = true
        Me.GcButtonAgainB.Visible = false
        '
        'GcButtonAgainL
        '
        Me.GcButtonAgainL.ActiveImage = CType(resources.GetObject("GcButtonAgainL.ActiveImage"),System.Drawing.Image)
        Me.GcButtonAgainL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonAgainL.DisableImage = CType(resources.GetObject("GcButtonAgainL.DisableImage"),System.Drawing.Image)
        Me.GcButtonAgainL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonAgainL.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonAgainL.ForeColor = System.Drawing.Color.White
        Me.GcButtonAgainL.HoverImage = CType(resources.GetObject("GcButtonAgainL.HoverImage"),System.Drawing.Image)
        Me.GcButtonAgainL.Location = New System.Drawing.Point(360, 240)
        Me.GcButtonAgainL.Name = "GcButtonAgainL"
        Me.GcButtonAgainL.NormalImage = CType(resources.GetObject("GcButtonAgainL.NormalImage"),System.Drawing.Image)
        Me.GcButtonAgainL.PressedImage = CType(resources.GetObject("GcButtonAgainL.PressedImage"),System.Drawing.Image)
        Me.GcButtonAgainL.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonAgainL.TabIndex = 321
        Me.GcButtonAgainL.TabStop = false
        Me.GcButtonAgainL.Text = "もういちどみる"
        Me.GcButtonAgainL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainL.UseVisualStyleBackColor = true
        Me.GcButtonAgainL.Visible = false
        '
        'PicSoroban
        '
        Me.PicSoroban.Image = My.Resources.Resources.ソロバン小
        Me.PicSoroban.Location = New System.Drawing.Point(219, 291)
        Me.PicSoroban.Name = "PicSoroban"
        Me.PicSoroban.Size = New System.Drawing.Size(523, 144)
        Me.PicSoroban.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSoroban.TabIndex = 320
        Me.PicSoroban.TabStop = false
        Me.PicSoroban.Visible = false
        '
        'GcButtonGrade
        '
        Me.GcButtonGrade.ActiveImage = CType(resources.GetObject("GcButtonGrade.ActiveImage"),System.Drawing.Image)
        Me.GcButtonGrade.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonGrade.DisableImage = CType(resources.GetObject("GcButtonGrade.DisableImage"),System.Drawing.Image)
        Me.GcButtonGrade.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonGrade.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonGrade.ForeColor = System.Drawing.Color.White
        Me.GcButtonGrade.HoverImage = CType(resources.GetObject("GcButtonGrade.HoverImage"),System.Drawing.Image)
        Me.GcButtonGrade.Location = New System.Drawing.Point(489, 240)
        Me.GcButtonGrade.Name = "GcButtonGrade"
        Me.GcButtonGrade.NormalImage = CType(resources.GetObject("GcButtonGrade.NormalImage"),System.Drawing.Image)
        Me.GcButtonGrade.PressedImage = CType(resources.GetObject("GcButtonGrade.PressedImage"),System.Drawing.Image)
        Me.GcButtonGrade.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonGrade.TabIndex = 318
        Me.GcButtonGrade.TabStop = false
        Me.GcButtonGrade.Text = "せいせきをみる"
        Me.GcButtonGrade.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonGrade.UseVisualStyleBackColor = true
        Me.GcButtonGrade.Visible = false
        '
        'GcLabelBatu
        '
        Me.GcLabelBatu.Font = New System.Drawing.Font("メイリオ", 21!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcLabelBatu.Image = My.Resources.Resources.バツ
        Me.GcLabelBatu.Location = New System.Drawing.Point(375, 195)
        Me.GcLabelBatu.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelBatu.Name = "GcLabelBatu"
        Me.GcLabelBatu.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelBatu.TabIndex = 317
        Me.GcLabelBatu.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelBatu.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLabelMaru
        '
        Me.GcLabelMaru.Font = New System.Drawing.Font("メイリオ", 21!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcLabelMaru.Image = My.Resources.Resources.マル
        Me.GcLabelMaru.Location = New System.Drawing.Point(375, 195)
        Me.GcLabelMaru.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMaru.Name = "GcLabelMaru"
        Me.GcLabelMaru.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelMaru.TabIndex = 316
        Me.GcLabelMaru.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMaru.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcButtonModel
        '
        Me.GcButtonModel.ActiveImage = CType(resources.GetObject("GcButtonModel.ActiveImage"),System.Drawing.Image)
        Me.GcButtonModel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonModel.DisableImage = CType(resources.GetObject("GcButtonModel.DisableImage"),System.Drawing.Image)
        Me.GcButtonModel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonModel.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonModel.ForeColor = System.Drawing.Color.White
        Me.GcButtonModel.HoverImage = CType(resources.GetObject("GcButtonModel.HoverImage"),System.Drawing.Image)
        Me.GcButtonModel.Location = New System.Drawing.Point(360, 240)
        Me.GcButtonModel.Name = "GcButtonModel"
        Me.GcButtonModel.NormalImage = CType(resources.GetObject("GcButtonModel.NormalImage"),System.Drawing.Image)
        Me.GcButtonModel.PressedImage = CType(resources.GetObject("GcButtonModel.PressedImage"),System.Drawing.Image)
        Me.GcButtonModel.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonModel.TabIndex = 314
        Me.GcButtonModel.TabStop = false
        Me.GcButtonModel.Text = "おてほん"
        Me.GcButtonModel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonModel.UseVisualStyleBackColor = true
        Me.GcButtonModel.Visible = false
        '
        'GcButtonCalculator
        '
        Me.GcButtonCalculator.ActiveImage = CType(resources.GetObject("GcButtonCalculator.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculator.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator.DisableImage = CType(resources.GetObject("GcButtonCalculator.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculator.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator.HoverImage = CType(resources.GetObject("GcButtonCalculator.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculator.Location = New System.Drawing.Point(628, 241)
        Me.GcButtonCalculator.Name = "GcButtonCalculator"
        Me.GcButtonCalculator.NormalImage = CType(resources.GetObject("GcButtonCalculator.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculator.PressedImage = CType(resources.GetObject("GcButtonCalculator.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculator.Size = New System.Drawing.Size(40, 43)
        Me.GcButtonCalculator.TabIndex = 313
        Me.GcButtonCalculator.TabStop = false
        Me.GcButtonCalculator.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator.UseVisualStyleBackColor = true
        Me.GcButtonCalculator.Visible = false
        '
        'GcButtonCalculator9
        '
        Me.GcButtonCalculator9.ActiveImage = CType(resources.GetObject("GcButtonCalculator9.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculator9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator9.DisableImage = CType(resources.GetObject("GcButtonCalculator9.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculator9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator9.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculator9.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator9.HoverImage = CType(resources.GetObject("GcButtonCalculator9.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculator9.Location = New System.Drawing.Point(767, 156)
        Me.GcButtonCalculator9.Name = "GcButtonCalculator9"
        Me.GcButtonCalculator9.NormalImage = CType(resources.GetObject("GcButtonCalculator9.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculator9.PressedImage = CType(resources.GetObject("GcButtonCalculator9.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculator9.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator9.TabIndex = 312
        Me.GcButtonCalculator9.TabStop = false
        Me.GcButtonCalculator9.Text = "9"
        Me.GcButtonCalculator9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator9.UseVisualStyleBackColor = true
        Me.GcButtonCalculator9.Visible = false
        '
        'GcButtonCalculator8
        '
        Me.GcButtonCalculator8.ActiveImage = CType(resources.GetObject("GcButtonCalculator8.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculator8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator8.DisableImage = CType(resources.GetObject("GcButtonCalculator8.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculator8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator8.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculator8.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator8.HoverImage = CType(resources.GetObject("GcButtonCalculator8.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculator8.Location = New System.Drawing.Point(737, 156)
        Me.GcButtonCalculator8.Name = "GcButtonCalculator8"
        Me.GcButtonCalculator8.NormalImage = CType(resources.GetObject("GcButtonCalculator8.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculator8.PressedImage = CType(resources.GetObject("GcButtonCalculator8.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculator8.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator8.TabIndex = 311
        Me.GcButtonCalculator8.TabStop = false
        Me.GcButtonCalculator8.Text = "8"
        Me.GcButtonCalculator8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator8.UseVisualStyleBackColor = true
        Me.GcButtonCalculator8.Visible = false
        '
        'GcButtonCalculator7
        '
        Me.GcButtonCalculator7.ActiveImage = CType(resources.GetObject("GcButtonCalculator7.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculator7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator7.DisableImage = CType(resources.GetObject("GcButtonCalculator7.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculator7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator7.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculator7.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator7.HoverImage = CType(resources.GetObject("GcButtonCalculator7.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculator7.Location = New System.Drawing.Point(707, 156)
        Me.GcButtonCalculator7.Name = "GcButtonCalculator7"
        Me.GcButtonCalculator7.NormalImage = CType(resources.GetObject("GcButtonCalculator7.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculator7.PressedImage = CType(resources.GetObject("GcButtonCalculator7.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculator7.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator7.TabIndex = 310
        Me.GcButtonCalculator7.TabStop = false
        Me.GcButtonCalculator7.Text = "7"
        Me.GcButtonCalculator7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator7.UseVisualStyleBackColor = true
        Me.GcButtonCalculator7.Visible = false
        '
        'GcButtonCalculator6
        '
        Me.GcButtonCalculator6.ActiveImage = CType(resources.GetObject("GcButtonCalculator6.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculator6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator6.DisableImage = CType(resources.GetObject("GcButtonCalculator6.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculator6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator6.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculator6.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator6.HoverImage = CType(resources.GetObject("GcButtonCalculator6.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculator6.Location = New System.Drawing.Point(767, 186)
        Me.GcButtonCalculator6.Name = "GcButtonCalculator6"
        Me.GcButtonCalculator6.NormalImage = CType(resources.GetObject("GcButtonCalculator6.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculator6.PressedImage = CType(resources.GetObject("GcButtonCalculator6.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculator6.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator6.TabIndex = 309
        Me.GcButtonCalculator6.TabStop = false
        Me.GcButtonCalculator6.Text = "6"
        Me.GcButtonCalculator6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator6.UseVisualStyleBackColor = true
        Me.GcButtonCalculator6.Visible = false
        '
        'GcButtonCalculator5
        '
        Me.GcButtonCalculator5.ActiveImage = CType(resources.GetObject("GcButtonCalculator5.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculator5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator5.DisableImage = CType(resources.GetObject("GcButtonCalculator5.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculator5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator5.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculator5.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator5.HoverImage = CType(resources.GetObject("GcButtonCalculator5.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculator5.Location = New System.Drawing.Point(737, 186)
        Me.GcButtonCalculator5.Name = "GcButtonCalculator5"
        Me.GcButtonCalculator5.NormalImage = CType(resources.GetObject("GcButtonCalculator5.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculator5.PressedImage = CType(resources.GetObject("GcButtonCalculator5.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculator5.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator5.TabIndex = 308
        Me.GcButtonCalculator5.TabStop = false
        Me.GcButtonCalculator5.Text = "5"
        Me.GcButtonCalculator5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator5.UseVisualStyleBackColor = true
        Me.GcButtonCalculator5.Visible = false
        '
        'GcButtonCalculator4
        '
        Me.GcButtonCalculator4.ActiveImage = CType(resources.GetObject("GcButtonCalculator4.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculator4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator4.DisableImage = CType(resources.GetObject("GcButtonCalculator4.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculator4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator4.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculator4.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator4.HoverImage = CType(resources.GetObject("GcButtonCalculator4.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculator4.Location = New System.Drawing.Point(707, 186)
        Me.GcButtonCalculator4.Name = "GcButtonCalculator4"
        Me.GcButtonCalculator4.NormalImage = CType(resources.GetObject("GcButtonCalculator4.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculator4.PressedImage = CType(resources.GetObject("GcButtonCalculator4.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculator4.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator4.TabIndex = 307
        Me.GcButtonCalculator4.TabStop = false
        Me.GcButtonCalculator4.Text = "4"
        Me.GcButtonCalculator4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator4.UseVisualStyleBackColor = true
        Me.GcButtonCalculator4.Visible = false
        '
        'GcButtonCalculator3
        '
        Me.GcButtonCalculator3.ActiveImage = CType(resources.GetObject("GcButtonCalculator3.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculator3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator3.DisableImage = CType(resources.GetObject("GcButtonCalculator3.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculator3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator3.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculator3.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator3.HoverImage = CType(resources.GetObject("GcButtonCalculator3.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculator3.Location = New System.Drawing.Point(767, 216)
        Me.GcButtonCalculator3.Name = "GcButtonCalculator3"
        Me.GcButtonCalculator3.NormalImage = CType(resources.GetObject("GcButtonCalculator3.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculator3.PressedImage = CType(resources.GetObject("GcButtonCalculator3.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculator3.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator3.TabIndex = 306
        Me.GcButtonCalculator3.TabStop = false
        Me.GcButtonCalculator3.Text = "3"
        Me.GcButtonCalculator3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator3.UseVisualStyleBackColor = true
        Me.GcButtonCalculator3.Visible = false
        '
        'GcButtonCalculator2
        '
        Me.GcButtonCalculator2.ActiveImage = CType(resources.GetObject("GcButtonCalculator2.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculator2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator2.DisableImage = CType(resources.GetObject("GcButtonCalculator2.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculator2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator2.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculator2.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator2.HoverImage = CType(resources.GetObject("GcButtonCalculator2.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculator2.Location = New System.Drawing.Point(737, 216)
        Me.GcButtonCalculator2.Name = "GcButtonCalculator2"
        Me.GcButtonCalculator2.NormalImage = CType(resources.GetObject("GcButtonCalculator2.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculator2.PressedImage = CType(resources.GetObject("GcButtonCalculator2.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculator2.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator2.TabIndex = 305
        Me.GcButtonCalculator2.TabStop = false
        Me.GcButtonCalculator2.Text = "2"
        Me.GcButtonCalculator2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator2.UseVisualStyleBackColor = true
        Me.GcButtonCalculator2.Visible = false
        '
        'GcButtonCalculator1
        '
        Me.GcButtonCalculator1.ActiveImage = CType(resources.GetObject("GcButtonCalculator1.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculator1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator1.DisableImage = CType(resources.GetObject("GcButtonCalculator1.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculator1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator1.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculator1.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator1.HoverImage = CType(resources.GetObject("GcButtonCalculator1.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculator1.Location = New System.Drawing.Point(707, 216)
        Me.GcButtonCalculator1.Name = "GcButtonCalculator1"
        Me.GcButtonCalculator1.NormalImage = CType(resources.GetObject("GcButtonCalculator1.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculator1.PressedImage = CType(resources.GetObject("GcButtonCalculator1.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculator1.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator1.TabIndex = 304
        Me.GcButtonCalculator1.TabStop = false
        Me.GcButtonCalculator1.Text = "1"
        Me.GcButtonCalculator1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator1.UseVisualStyleBackColor = true
        Me.GcButtonCalculator1.Visible = false
        '
        'GcButtonCalculatorPoint
        '
        Me.GcButtonCalculatorPoint.ActiveImage = CType(resources.GetObject("GcButtonCalculatorPoint.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculatorPoint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculatorPoint.DisableImage = CType(resources.GetObject("GcButtonCalculatorPoint.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculatorPoint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculatorPoint.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculatorPoint.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculatorPoint.HoverImage = CType(resources.GetObject("GcButtonCalculatorPoint.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculatorPoint.Location = New System.Drawing.Point(767, 246)
        Me.GcButtonCalculatorPoint.Name = "GcButtonCalculatorPoint"
        Me.GcButtonCalculatorPoint.NormalImage = CType(resources.GetObject("GcButtonCalculatorPoint.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculatorPoint.PressedImage = CType(resources.GetObject("GcButtonCalculatorPoint.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculatorPoint.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorPoint.TabIndex = 303
        Me.GcButtonCalculatorPoint.TabStop = false
        Me.GcButtonCalculatorPoint.Text = "."
        Me.GcButtonCalculatorPoint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorPoint.UseVisualStyleBackColor = true
        Me.GcButtonCalculatorPoint.Visible = false
        '
        'GcButtonCalculator0
        '
        Me.GcButtonCalculator0.ActiveImage = CType(resources.GetObject("GcButtonCalculator0.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculator0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator0.DisableImage = CType(resources.GetObject("GcButtonCalculator0.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculator0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator0.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculator0.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator0.HoverImage = CType(resources.GetObject("GcButtonCalculator0.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculator0.Location = New System.Drawing.Point(737, 246)
        Me.GcButtonCalculator0.Name = "GcButtonCalculator0"
        Me.GcButtonCalculator0.NormalImage = CType(resources.GetObject("GcButtonCalculator0.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculator0.PressedImage = CType(resources.GetObject("GcButtonCalculator0.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculator0.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator0.TabIndex = 302
        Me.GcButtonCalculator0.TabStop = false
        Me.GcButtonCalculator0.Text = "0"
        Me.GcButtonCalculator0.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator0.UseVisualStyleBackColor = true
        Me.GcButtonCalculator0.Visible = false
        '
        'GcButtonCalculatorMminus
        '
        Me.GcButtonCalculatorMminus.ActiveImage = CType(resources.GetObject("GcButtonCalculatorMminus.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculatorMminus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculatorMminus.DisableImage = CType(resources.GetObject("GcButtonCalculatorMminus.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculatorMminus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculatorMminus.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculatorMminus.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculatorMminus.HoverImage = CType(resources.GetObject("GcButtonCalculatorMminus.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculatorMminus.Location = New System.Drawing.Point(707, 246)
        Me.GcButtonCalculatorMminus.Name = "GcButtonCalculatorMminus"
        Me.GcButtonCalculatorMminus.NormalImage = CType(resources.GetObject("GcButtonCalculatorMminus.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculatorMminus.PressedImage = CType(resources.GetObject("GcButtonCalculatorMminus.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculatorMminus.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorMminus.TabIndex = 301
        Me.GcButtonCalculatorMminus.TabStop = false
        Me.GcButtonCalculatorMminus.Text = "-"
        Me.GcButtonCalculatorMminus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorMminus.UseVisualStyleBackColor = true
        Me.GcButtonCalculatorMminus.Visible = false
        '
        'GcButtonCalculatorDel
        '
        Me.GcButtonCalculatorDel.ActiveImage = CType(resources.GetObject("GcButtonCalculatorDel.ActiveImage"),System.Drawing.Image)
        Me.GcButtonCalculatorDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculatorDel.DisableImage = CType(resources.GetObject("GcButtonCalculatorDel.DisableImage"),System.Drawing.Image)
        Me.GcButtonCalculatorDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculatorDel.Font = New System.Drawing.Font("メイリオ", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonCalculatorDel.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculatorDel.HoverImage = CType(resources.GetObject("GcButtonCalculatorDel.HoverImage"),System.Drawing.Image)
        Me.GcButtonCalculatorDel.Location = New System.Drawing.Point(677, 246)
        Me.GcButtonCalculatorDel.Name = "GcButtonCalculatorDel"
        Me.GcButtonCalculatorDel.NormalImage = CType(resources.GetObject("GcButtonCalculatorDel.NormalImage"),System.Drawing.Image)
        Me.GcButtonCalculatorDel.PressedImage = CType(resources.GetObject("GcButtonCalculatorDel.PressedImage"),System.Drawing.Image)
        Me.GcButtonCalculatorDel.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorDel.TabIndex = 300
        Me.GcButtonCalculatorDel.TabStop = false
        Me.GcButtonCalculatorDel.Text = "けす"
        Me.GcButtonCalculatorDel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorDel.UseVisualStyleBackColor = true
        Me.GcButtonCalculatorDel.Visible = false
        '
        'PicMeter
        '
        Me.PicMeter.Image = My.Resources.Resources.せいかいメーター_ベース
        Me.PicMeter.Location = New System.Drawing.Point(188, 345)
        Me.PicMeter.Name = "PicMeter"
        Me.PicMeter.Size = New System.Drawing.Size(585, 60)
        Me.PicMeter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicMeter.TabIndex = 295
        Me.PicMeter.TabStop = false
        '
        'GcButtonStartB
        '
        Me.GcButtonStartB.ActiveImage = CType(resources.GetObject("GcButtonStartB.ActiveImage"),System.Drawing.Image)
        Me.GcButtonStartB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonStartB.DisableImage = CType(resources.GetObject("GcButtonStartB.DisableImage"),System.Drawing.Image)
        Me.GcButtonStartB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonStartB.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonStartB.ForeColor = System.Drawing.Color.White
        Me.GcButtonStartB.HoverImage = CType(resources.GetObject("GcButtonStartB.HoverImage"),System.Drawing.Image)
        Me.GcButtonStartB.Location = New System.Drawing.Point(380, 190)
        Me.GcButtonStartB.Name = "GcButtonStartB"
        Me.GcButtonStartB.NormalImage = CType(resources.GetObject("GcButtonStartB.NormalImage"),System.Drawing.Image)
        Me.GcButtonStartB.PressedImage = CType(resources.GetObject("GcButtonStartB.PressedImage"),System.Drawing.Image)
        Me.GcButtonStartB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonStartB.TabIndex = 294
        Me.GcButtonStartB.TabStop = false
        Me.GcButtonStartB.Text = "はじめる"
        Me.GcButtonStartB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonStartB.UseVisualStyleBackColor = true
        '
        'GcButtonneNextQ
        '
        Me.GcButtonneNextQ.ActiveImage = CType(resources.GetObject("GcButtonneNextQ.ActiveImage"),System.Drawing.Image)
        Me.GcButtonneNextQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonneNextQ.DisableImage = CType(resources.GetObject("GcButtonneNextQ.DisableImage"),System.Drawing.Image)
        Me.GcButtonneNextQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonneNextQ.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonneNextQ.ForeColor = System.Drawing.Color.White
        Me.GcButtonneNextQ.HoverImage = CType(resources.GetObject("GcButtonneNextQ.HoverImage"),System.Drawing.Image)
        Me.GcButtonneNextQ.Location = New System.Drawing.Point(489, 240)
        Me.GcButtonneNextQ.Name = "GcButtonneNextQ"
        Me.GcButtonneNextQ.NormalImage = CType(resources.GetObject("GcButtonneNextQ.NormalImage"),System.Drawing.Image)
        Me.GcButtonneNextQ.PressedImage = CType(resources.GetObject("GcButtonneNextQ.PressedImage"),System.Drawing.Image)
        Me.GcButtonneNextQ.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonneNextQ.TabIndex = 315
        Me.GcButtonneNextQ.TabStop = false
        Me.GcButtonneNextQ.Text = "つぎのもんだい"
        Me.GcButtonneNextQ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonneNextQ.UseVisualStyleBackColor = true
        Me.GcButtonneNextQ.Visible = false
        '
        'GcButtonDecideB
        '
        Me.GcButtonDecideB.ActiveImage = CType(resources.GetObject("GcButtonDecideB.ActiveImage"),System.Drawing.Image)
        Me.GcButtonDecideB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonDecideB.DisableImage = CType(resources.GetObject("GcButtonDecideB.DisableImage"),System.Drawing.Image)
        Me.GcButtonDecideB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonDecideB.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonDecideB.ForeColor = System.Drawing.Color.White
        Me.GcButtonDecideB.HoverImage = CType(resources.GetObject("GcButtonDecideB.HoverImage"),System.Drawing.Image)
        Me.GcButtonDecideB.Location = New System.Drawing.Point(362, 240)
        Me.GcButtonDecideB.Name = "GcButtonDecideB"
        Me.GcButtonDecideB.NormalImage = CType(resources.GetObject("GcButtonDecideB.NormalImage"),System.Drawing.Image)
        Me.GcButtonDecideB.PressedImage = CType(resources.GetObject("GcButtonDecideB.PressedImage"),System.Drawing.Image)
        Me.GcButtonDecideB.Size = New System.Drawing.Size(250, 40)
        Me.GcButtonDecideB.TabIndex = 297
        Me.GcButtonDecideB.TabStop = false
        Me.GcButtonDecideB.Text = "けってい"
        Me.GcButtonDecideB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonDecideB.UseVisualStyleBackColor = true
        Me.GcButtonDecideB.Visible = false
        '
        'GcButtonEnd
        '
        Me.GcButtonEnd.ActiveImage = CType(resources.GetObject("GcButtonEnd.ActiveImage"),System.Drawing.Image)
        Me.GcButtonEnd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonEnd.DisableImage = CType(resources.GetObject("GcButtonEnd.DisableImage"),System.Drawing.Image)
        Me.GcButtonEnd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonEnd.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcButtonEnd.ForeColor = System.Drawing.Color.White
        Me.GcButtonEnd.HoverImage = CType(resources.GetObject("GcButtonEnd.HoverImage"),System.Drawing.Image)
        Me.GcButtonEnd.Location = New System.Drawing.Point(720, 445)
        Me.GcButtonEnd.Name = "GcButtonEnd"
        Me.GcButtonEnd.NormalImage = CType(resources.GetObject("GcButtonEnd.NormalImage"),System.Drawing.Image)
        Me.GcButtonEnd.PressedImage = CType(resources.GetObject("GcButtonEnd.PressedImage"),System.Drawing.Image)
        Me.GcButtonEnd.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonEnd.TabIndex = 296
        Me.GcButtonEnd.TabStop = false
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = true
        '
        'GcShapeHome
        '
        Me.GcShapeHome.ActiveImage = CType(resources.GetObject("GcShapeHome.ActiveImage"),System.Drawing.Image)
        Me.GcShapeHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeHome.DisableImage = CType(resources.GetObject("GcShapeHome.DisableImage"),System.Drawing.Image)
        Me.GcShapeHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeHome.Font = New System.Drawing.Font("メイリオ", 16!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128,Byte))
        Me.GcShapeHome.ForeColor = System.Drawing.Color.White
        Me.GcShapeHome.HoverImage = CType(resources.GetObject("GcShapeHome.HoverImage"),System.Drawing.Image)
        Me.GcShapeHome.Location = New System.Drawing.Point(915, 15)
        Me.GcShapeHome.Name = "GcShapeHome"
        Me.GcShapeHome.NormalImage = CType(resources.GetObject("GcShapeHome.NormalImage"),System.Drawing.Image)
        Me.GcShapeHome.PressedImage = CType(resources.GetObject("GcShapeHome.PressedImage"),System.Drawing.Image)
        Me.GcShapeHome.Size = New System.Drawing.Size(30, 30)
        Me.GcShapeHome.TabIndex = 365
        Me.GcShapeHome.TabStop = false
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = true
        '
        'fフラッシュ暗算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = false
        Me.Controls.Add(Me.GcShapeHome)
        Me.Controls.Add(Me.GcLabelMonB)
        Me.Controls.Add(Me.GcLabelMsg1)
        Me.Controls.Add(Me.GcLabelMsg2)
        Me.Controls.Add(Me.GcLabelMsg3)
        Me.Controls.Add(Me.PicOu)
        Me.Controls.Add(Me.GcLabelAnswer)
        Me.Controls.Add(Me.GcNumAnswer)
        Me.Controls.Add(Me.GcLabelDebug)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcButtonAgainL)
        Me.Controls.Add(Me.PicSoroban)
        Me.Controls.Add(Me.GcButtonGrade)
        Me.Controls.Add(Me.GcLabelBatu)
        Me.Controls.Add(Me.GcLabelMaru)
        Me.Controls.Add(Me.GcButtonModel)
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
        Me.Controls.Add(Me.GcNum)
        Me.Controls.Add(Me.PicMeter)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcButtonneNextQ)
        Me.Controls.Add(Me.GcButtonDecideB)
        Me.Controls.Add(Me.GcLabelMeter)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.GcLabelMsg)
        Me.Controls.Add(Me.GcLabelMonS)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fフラッシュ暗算"
        CType(Me.GcNumAnswer,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GcNum,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicOu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSoroban,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicMeter,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents PicOu As System.Windows.Forms.PictureBox
    Friend WithEvents GcLabelMsg3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMsg2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMsg1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonAgainB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelAnswer As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcNumAnswer As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcButtonAgainL As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents PicSoroban As System.Windows.Forms.PictureBox
    Friend WithEvents GcButtonGrade As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelBatu As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMaru As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonModel As GrapeCity.Win.Buttons.GcShapeButton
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
    Friend WithEvents GcButtonCalculatorDel As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcNum As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents PicMeter As System.Windows.Forms.PictureBox
    Friend WithEvents GcButtonStartB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Lname As System.Windows.Forms.Label
    Friend WithEvents GcLabelMsg As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonneNextQ As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonDecideB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelMeter As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelMonB As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMonS As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelDebug As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcShapeHome As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
End Class
