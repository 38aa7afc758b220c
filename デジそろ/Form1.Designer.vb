<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GcTextBox1 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.GcShapeButton1 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeButton21 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonDecideB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonDecide = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonGrade = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonAgainL = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonneNextQ = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonModel = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonneNext = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonBack = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonStart = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.PicWaku = New System.Windows.Forms.PictureBox()
        Me.GcShapeButton2 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabelLv = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShapeButton3 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeButton4 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeButton5 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcNumber1 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GcNum2 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        CType(Me.GcTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumber1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNum2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcTextBox1
        '
        Me.GcTextBox1.Location = New System.Drawing.Point(62, 32)
        Me.GcTextBox1.Name = "GcTextBox1"
        Me.GcShortcut1.SetShortcuts(Me.GcTextBox1, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.GcTextBox1}, New String() {"ShortcutClear"}))
        Me.GcTextBox1.Size = New System.Drawing.Size(145, 95)
        Me.GcTextBox1.TabIndex = 0
        '
        'GcShortcut1
        '
        '
        'GcShapeButton1
        '
        Me.GcShapeButton1.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.GcShapeButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton1.DisableImage = My.Resources.Resources.共通グレー
        Me.GcShapeButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton1.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton1.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton1.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.GcShapeButton1.Location = New System.Drawing.Point(430, 411)
        Me.GcShapeButton1.Name = "GcShapeButton1"
        Me.GcShapeButton1.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.GcShapeButton1.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.GcShapeButton1.Size = New System.Drawing.Size(257, 43)
        Me.GcShapeButton1.TabIndex = 255
        Me.GcShapeButton1.TabStop = False
        Me.GcShapeButton1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcShapeButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton1.UseVisualStyleBackColor = True
        '
        'GcShapeButton21
        '
        Me.GcShapeButton21.ActiveImage = CType(resources.GetObject("GcShapeButton21.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton21.Cursor = System.Windows.Forms.Cursors.Default
        Me.GcShapeButton21.DisableImage = CType(resources.GetObject("GcShapeButton21.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton21.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton21.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton21.HoverImage = CType(resources.GetObject("GcShapeButton21.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton21.Location = New System.Drawing.Point(545, 121)
        Me.GcShapeButton21.Name = "GcShapeButton21"
        Me.GcShapeButton21.NormalImage = CType(resources.GetObject("GcShapeButton21.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton21.PressedImage = CType(resources.GetObject("GcShapeButton21.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton21.Size = New System.Drawing.Size(45, 48)
        Me.GcShapeButton21.TabIndex = 254
        Me.GcShapeButton21.TabStop = False
        Me.GcShapeButton21.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton21.UseVisualStyleBackColor = True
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
        Me.GcButtonDecideB.Location = New System.Drawing.Point(502, 237)
        Me.GcButtonDecideB.Name = "GcButtonDecideB"
        Me.GcButtonDecideB.NormalImage = CType(resources.GetObject("GcButtonDecideB.NormalImage"), System.Drawing.Image)
        Me.GcButtonDecideB.PressedImage = CType(resources.GetObject("GcButtonDecideB.PressedImage"), System.Drawing.Image)
        Me.GcButtonDecideB.Size = New System.Drawing.Size(250, 40)
        Me.GcButtonDecideB.TabIndex = 252
        Me.GcButtonDecideB.TabStop = False
        Me.GcButtonDecideB.Text = "けってい"
        Me.GcButtonDecideB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonDecideB.UseVisualStyleBackColor = True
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
        Me.GcButtonDecide.Location = New System.Drawing.Point(633, 196)
        Me.GcButtonDecide.Name = "GcButtonDecide"
        Me.GcButtonDecide.NormalImage = CType(resources.GetObject("GcButtonDecide.NormalImage"), System.Drawing.Image)
        Me.GcButtonDecide.PressedImage = CType(resources.GetObject("GcButtonDecide.PressedImage"), System.Drawing.Image)
        Me.GcButtonDecide.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonDecide.TabIndex = 251
        Me.GcButtonDecide.TabStop = False
        Me.GcButtonDecide.Text = "けってい"
        Me.GcButtonDecide.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonDecide.UseVisualStyleBackColor = True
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
        Me.GcButtonGrade.Location = New System.Drawing.Point(502, 196)
        Me.GcButtonGrade.Name = "GcButtonGrade"
        Me.GcButtonGrade.NormalImage = CType(resources.GetObject("GcButtonGrade.NormalImage"), System.Drawing.Image)
        Me.GcButtonGrade.PressedImage = CType(resources.GetObject("GcButtonGrade.PressedImage"), System.Drawing.Image)
        Me.GcButtonGrade.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonGrade.TabIndex = 250
        Me.GcButtonGrade.TabStop = False
        Me.GcButtonGrade.Text = "せいせきをみる"
        Me.GcButtonGrade.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonGrade.UseVisualStyleBackColor = True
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
        Me.GcButtonAgainL.Location = New System.Drawing.Point(371, 195)
        Me.GcButtonAgainL.Name = "GcButtonAgainL"
        Me.GcButtonAgainL.NormalImage = CType(resources.GetObject("GcButtonAgainL.NormalImage"), System.Drawing.Image)
        Me.GcButtonAgainL.PressedImage = CType(resources.GetObject("GcButtonAgainL.PressedImage"), System.Drawing.Image)
        Me.GcButtonAgainL.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonAgainL.TabIndex = 249
        Me.GcButtonAgainL.TabStop = False
        Me.GcButtonAgainL.Text = "もういちどみる"
        Me.GcButtonAgainL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainL.UseVisualStyleBackColor = True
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
        Me.GcButtonneNextQ.Location = New System.Drawing.Point(240, 195)
        Me.GcButtonneNextQ.Name = "GcButtonneNextQ"
        Me.GcButtonneNextQ.NormalImage = CType(resources.GetObject("GcButtonneNextQ.NormalImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.PressedImage = CType(resources.GetObject("GcButtonneNextQ.PressedImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonneNextQ.TabIndex = 248
        Me.GcButtonneNextQ.TabStop = False
        Me.GcButtonneNextQ.Text = "つぎのもんだい"
        Me.GcButtonneNextQ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonneNextQ.UseVisualStyleBackColor = True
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
        Me.GcButtonModel.Location = New System.Drawing.Point(109, 196)
        Me.GcButtonModel.Name = "GcButtonModel"
        Me.GcButtonModel.NormalImage = CType(resources.GetObject("GcButtonModel.NormalImage"), System.Drawing.Image)
        Me.GcButtonModel.PressedImage = CType(resources.GetObject("GcButtonModel.PressedImage"), System.Drawing.Image)
        Me.GcButtonModel.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonModel.TabIndex = 247
        Me.GcButtonModel.TabStop = False
        Me.GcButtonModel.Text = "おてほん"
        Me.GcButtonModel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonModel.UseVisualStyleBackColor = True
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
        Me.GcButtonAgainB.Location = New System.Drawing.Point(315, 121)
        Me.GcButtonAgainB.Name = "GcButtonAgainB"
        Me.GcButtonAgainB.NormalImage = CType(resources.GetObject("GcButtonAgainB.NormalImage"), System.Drawing.Image)
        Me.GcButtonAgainB.PressedImage = CType(resources.GetObject("GcButtonAgainB.PressedImage"), System.Drawing.Image)
        Me.GcButtonAgainB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonAgainB.TabIndex = 246
        Me.GcButtonAgainB.TabStop = False
        Me.GcButtonAgainB.Text = "もういちど"
        Me.GcButtonAgainB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainB.UseVisualStyleBackColor = True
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
        Me.GcButtonneNext.Location = New System.Drawing.Point(596, 283)
        Me.GcButtonneNext.Name = "GcButtonneNext"
        Me.GcButtonneNext.NormalImage = CType(resources.GetObject("GcButtonneNext.NormalImage"), System.Drawing.Image)
        Me.GcButtonneNext.PressedImage = CType(resources.GetObject("GcButtonneNext.PressedImage"), System.Drawing.Image)
        Me.GcButtonneNext.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonneNext.TabIndex = 245
        Me.GcButtonneNext.TabStop = False
        Me.GcButtonneNext.Text = "つぎへ"
        Me.GcButtonneNext.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonneNext.UseVisualStyleBackColor = True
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
        Me.GcButtonStartB.Location = New System.Drawing.Point(109, 357)
        Me.GcButtonStartB.Name = "GcButtonStartB"
        Me.GcButtonStartB.NormalImage = CType(resources.GetObject("GcButtonStartB.NormalImage"), System.Drawing.Image)
        Me.GcButtonStartB.PressedImage = CType(resources.GetObject("GcButtonStartB.PressedImage"), System.Drawing.Image)
        Me.GcButtonStartB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonStartB.TabIndex = 244
        Me.GcButtonStartB.TabStop = False
        Me.GcButtonStartB.Text = "はじめる"
        Me.GcButtonStartB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonStartB.UseVisualStyleBackColor = True
        '
        'GcButtonBack
        '
        Me.GcButtonBack.ActiveImage = CType(resources.GetObject("GcButtonBack.ActiveImage"), System.Drawing.Image)
        Me.GcButtonBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonBack.DisableImage = CType(resources.GetObject("GcButtonBack.DisableImage"), System.Drawing.Image)
        Me.GcButtonBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonBack.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonBack.ForeColor = System.Drawing.Color.White
        Me.GcButtonBack.HoverImage = CType(resources.GetObject("GcButtonBack.HoverImage"), System.Drawing.Image)
        Me.GcButtonBack.Location = New System.Drawing.Point(440, 283)
        Me.GcButtonBack.Name = "GcButtonBack"
        Me.GcButtonBack.NormalImage = CType(resources.GetObject("GcButtonBack.NormalImage"), System.Drawing.Image)
        Me.GcButtonBack.PressedImage = CType(resources.GetObject("GcButtonBack.PressedImage"), System.Drawing.Image)
        Me.GcButtonBack.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonBack.TabIndex = 243
        Me.GcButtonBack.TabStop = False
        Me.GcButtonBack.Text = "もどる"
        Me.GcButtonBack.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonBack.UseVisualStyleBackColor = True
        '
        'GcButtonStart
        '
        Me.GcButtonStart.ActiveImage = CType(resources.GetObject("GcButtonStart.ActiveImage"), System.Drawing.Image)
        Me.GcButtonStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonStart.DisableImage = CType(resources.GetObject("GcButtonStart.DisableImage"), System.Drawing.Image)
        Me.GcButtonStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonStart.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonStart.ForeColor = System.Drawing.Color.White
        Me.GcButtonStart.HoverImage = CType(resources.GetObject("GcButtonStart.HoverImage"), System.Drawing.Image)
        Me.GcButtonStart.Location = New System.Drawing.Point(118, 283)
        Me.GcButtonStart.Name = "GcButtonStart"
        Me.GcButtonStart.NormalImage = CType(resources.GetObject("GcButtonStart.NormalImage"), System.Drawing.Image)
        Me.GcButtonStart.PressedImage = CType(resources.GetObject("GcButtonStart.PressedImage"), System.Drawing.Image)
        Me.GcButtonStart.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonStart.TabIndex = 242
        Me.GcButtonStart.TabStop = False
        Me.GcButtonStart.Text = "はじめる"
        Me.GcButtonStart.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonStart.UseVisualStyleBackColor = True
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
        Me.GcButtonEnd.Location = New System.Drawing.Point(284, 283)
        Me.GcButtonEnd.Name = "GcButtonEnd"
        Me.GcButtonEnd.NormalImage = CType(resources.GetObject("GcButtonEnd.NormalImage"), System.Drawing.Image)
        Me.GcButtonEnd.PressedImage = CType(resources.GetObject("GcButtonEnd.PressedImage"), System.Drawing.Image)
        Me.GcButtonEnd.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonEnd.TabIndex = 241
        Me.GcButtonEnd.TabStop = False
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = True
        '
        'PicWaku
        '
        Me.PicWaku.Location = New System.Drawing.Point(0, 0)
        Me.PicWaku.Name = "PicWaku"
        Me.PicWaku.Size = New System.Drawing.Size(100, 50)
        Me.PicWaku.TabIndex = 256
        Me.PicWaku.TabStop = False
        '
        'GcShapeButton2
        '
        Me.GcShapeButton2.ActiveImage = CType(resources.GetObject("GcShapeButton2.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton2.DisableImage = CType(resources.GetObject("GcShapeButton2.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton2.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton2.HoverImage = CType(resources.GetObject("GcShapeButton2.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton2.Location = New System.Drawing.Point(473, 260)
        Me.GcShapeButton2.Name = "GcShapeButton2"
        Me.GcShapeButton2.NormalImage = CType(resources.GetObject("GcShapeButton2.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton2.PressedImage = CType(resources.GetObject("GcShapeButton2.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton2.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton2.TabIndex = 257
        Me.GcShapeButton2.TabStop = False
        Me.GcShapeButton2.Text = "つぎのもんだい"
        Me.GcShapeButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton2.UseVisualStyleBackColor = True
        '
        'GcLabelLv
        '
        Me.GcLabelLv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLabelLv.Font = New System.Drawing.Font("メイリオ", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelLv.Location = New System.Drawing.Point(679, 32)
        Me.GcLabelLv.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelLv.Name = "GcLabelLv"
        Me.GcLabelLv.Size = New System.Drawing.Size(320, 44)
        Me.GcLabelLv.TabIndex = 381
        Me.GcLabelLv.Text = "そろばんのきほん レベル１１"
        Me.GcLabelLv.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelLv.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabelLv.Visible = False
        '
        'GcLabel1
        '
        Me.GcLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLabel1.Font = New System.Drawing.Font("ＭＳ 明朝", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(679, 83)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(320, 44)
        Me.GcLabel1.TabIndex = 382
        Me.GcLabel1.Text = "そろばんのきほん レベル１１"
        Me.GcLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabel1.Visible = False
        '
        'GcLabel2
        '
        Me.GcLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(679, 136)
        Me.GcLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(320, 44)
        Me.GcLabel2.TabIndex = 383
        Me.GcLabel2.Text = "そろばんのきほん レベル１１"
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.GcLabel2.Visible = False
        '
        'GcShapeButton3
        '
        Me.GcShapeButton3.ActiveImage = CType(resources.GetObject("GcShapeButton3.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton3.DisableImage = CType(resources.GetObject("GcShapeButton3.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton3.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton3.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton3.HoverImage = CType(resources.GetObject("GcShapeButton3.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton3.Location = New System.Drawing.Point(750, 329)
        Me.GcShapeButton3.Name = "GcShapeButton3"
        Me.GcShapeButton3.NormalImage = CType(resources.GetObject("GcShapeButton3.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton3.PressedImage = CType(resources.GetObject("GcShapeButton3.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton3.Size = New System.Drawing.Size(150, 40)
        Me.GcShapeButton3.TabIndex = 384
        Me.GcShapeButton3.TabStop = False
        Me.GcShapeButton3.Text = "おわる"
        Me.GcShapeButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton3.UseVisualStyleBackColor = True
        '
        'GcShapeButton4
        '
        Me.GcShapeButton4.ActiveImage = CType(resources.GetObject("GcShapeButton4.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton4.DisableImage = CType(resources.GetObject("GcShapeButton4.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton4.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton4.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton4.HoverImage = CType(resources.GetObject("GcShapeButton4.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton4.Location = New System.Drawing.Point(909, 329)
        Me.GcShapeButton4.Name = "GcShapeButton4"
        Me.GcShapeButton4.NormalImage = CType(resources.GetObject("GcShapeButton4.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton4.PressedImage = CType(resources.GetObject("GcShapeButton4.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton4.Size = New System.Drawing.Size(150, 40)
        Me.GcShapeButton4.TabIndex = 385
        Me.GcShapeButton4.TabStop = False
        Me.GcShapeButton4.Text = "おわる"
        Me.GcShapeButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton4.UseVisualStyleBackColor = True
        '
        'GcShapeButton5
        '
        Me.GcShapeButton5.ActiveImage = CType(resources.GetObject("GcShapeButton5.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton5.DisableImage = CType(resources.GetObject("GcShapeButton5.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton5.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton5.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton5.HoverImage = CType(resources.GetObject("GcShapeButton5.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton5.Location = New System.Drawing.Point(783, 421)
        Me.GcShapeButton5.Name = "GcShapeButton5"
        Me.GcShapeButton5.NormalImage = CType(resources.GetObject("GcShapeButton5.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton5.PressedImage = CType(resources.GetObject("GcShapeButton5.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton5.Size = New System.Drawing.Size(150, 40)
        Me.GcShapeButton5.TabIndex = 386
        Me.GcShapeButton5.TabStop = False
        Me.GcShapeButton5.Text = "おわる"
        Me.GcShapeButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton5.UseVisualStyleBackColor = True
        '
        'GcNumber1
        '
        Me.GcNumber1.Fields.IntegerPart.MinDigits = 1
        Me.GcNumber1.Location = New System.Drawing.Point(241, 435)
        Me.GcNumber1.Name = "GcNumber1"
        Me.GcShortcut1.SetShortcuts(Me.GcNumber1, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, CType(((System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton) _
                    Or System.Windows.Forms.Keys.Back) _
                    Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys)}, New Object() {Me.GcNumber1, Me.GcNumber1, Me.GcNumber1, Me.GcNumber1}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.GcNumber1.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.GcNumber1.Size = New System.Drawing.Size(165, 34)
        Me.GcNumber1.TabIndex = 387
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'GcNum2
        '
        Me.GcNum2.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNum2.Fields.IntegerPart.MinDigits = 1
        Me.GcNum2.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GcNum2.HideSelection = False
        Me.GcNum2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.GcNum2.Location = New System.Drawing.Point(410, 258)
        Me.GcNum2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcNum2.Name = "GcNum2"
        Me.GcNum2.Padding = New System.Windows.Forms.Padding(1, 1, 10, 1)
        Me.GcShortcut1.SetShortcuts(Me.GcNum2, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, CType(((System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton) _
                    Or System.Windows.Forms.Keys.Back) _
                    Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys)}, New Object() {Me.GcNum2, Me.GcNum2, Me.GcNum2, Me.GcNum2}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.GcNum2.ShowRecommendedValue = True
        Me.GcNum2.Size = New System.Drawing.Size(250, 45)
        Me.GcNum2.TabIndex = 388
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1071, 561)
        Me.Controls.Add(Me.GcNum2)
        Me.Controls.Add(Me.GcNumber1)
        Me.Controls.Add(Me.GcShapeButton5)
        Me.Controls.Add(Me.GcShapeButton4)
        Me.Controls.Add(Me.GcShapeButton3)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.GcLabelLv)
        Me.Controls.Add(Me.GcShapeButton2)
        Me.Controls.Add(Me.GcShapeButton1)
        Me.Controls.Add(Me.GcShapeButton21)
        Me.Controls.Add(Me.GcButtonDecideB)
        Me.Controls.Add(Me.GcButtonDecide)
        Me.Controls.Add(Me.GcButtonGrade)
        Me.Controls.Add(Me.GcButtonAgainL)
        Me.Controls.Add(Me.GcButtonneNextQ)
        Me.Controls.Add(Me.GcButtonModel)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcButtonneNext)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.GcButtonBack)
        Me.Controls.Add(Me.GcButtonStart)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.PicWaku)
        Me.Controls.Add(Me.GcTextBox1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.GcTextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumber1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNum2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GcTextBox1 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents PicWaku As PictureBox
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonStart As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonBack As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonStartB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonneNext As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonAgainB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonModel As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonneNextQ As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonAgainL As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonGrade As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonDecide As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonDecideB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton21 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton1 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton2 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelLv As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcShapeButton3 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton4 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton5 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcNumber1 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents GcNum2 As GrapeCity.Win.Editors.GcNumber
End Class
