<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fすうトレコンテンツ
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fすうトレコンテンツ))
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcButtonBack = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.CountIcon8 = New System.Windows.Forms.PictureBox()
        Me.CountIcon7 = New System.Windows.Forms.PictureBox()
        Me.CountIcon6 = New System.Windows.Forms.PictureBox()
        Me.LevelButton8 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton7 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton6 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.CountIcon9 = New System.Windows.Forms.PictureBox()
        Me.LevelButton9 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton1 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton2 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton3 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton4 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton5 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.CountIcon1 = New System.Windows.Forms.PictureBox()
        Me.CountIcon2 = New System.Windows.Forms.PictureBox()
        Me.CountIcon3 = New System.Windows.Forms.PictureBox()
        Me.CountIcon4 = New System.Windows.Forms.PictureBox()
        Me.CountIcon5 = New System.Windows.Forms.PictureBox()
        Me.CountIcon10 = New System.Windows.Forms.PictureBox()
        Me.LevelButton10 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.CountIcon11 = New System.Windows.Forms.PictureBox()
        Me.LevelButton11 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.CountIcon12 = New System.Windows.Forms.PictureBox()
        Me.LevelButton12 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.CountIcon13 = New System.Windows.Forms.PictureBox()
        Me.LevelButton13 = New GrapeCity.Win.Buttons.GcShapeButton()
        CType(Me.CountIcon8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountIcon7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountIcon6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountIcon9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountIcon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountIcon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountIcon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountIcon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountIcon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountIcon10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountIcon11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountIcon12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountIcon13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 50)
        Me.Lname.Margin = New System.Windows.Forms.Padding(0)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 297
        Me.Lname.Text = "すうトレ"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.GcButtonBack.Location = New System.Drawing.Point(405, 445)
        Me.GcButtonBack.Margin = New System.Windows.Forms.Padding(0)
        Me.GcButtonBack.Name = "GcButtonBack"
        Me.GcButtonBack.NormalImage = CType(resources.GetObject("GcButtonBack.NormalImage"), System.Drawing.Image)
        Me.GcButtonBack.PressedImage = CType(resources.GetObject("GcButtonBack.PressedImage"), System.Drawing.Image)
        Me.GcButtonBack.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonBack.TabIndex = 298
        Me.GcButtonBack.TabStop = False
        Me.GcButtonBack.Text = "もどる"
        Me.GcButtonBack.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonBack.UseVisualStyleBackColor = True
        '
        'CountIcon8
        '
        Me.CountIcon8.Image = CType(resources.GetObject("Pic8.Image"), System.Drawing.Image)
        Me.CountIcon8.Location = New System.Drawing.Point(614, 222)
        Me.CountIcon8.Name = "CountIcon8"
        Me.CountIcon8.Size = New System.Drawing.Size(37, 37)
        Me.CountIcon8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountIcon8.TabIndex = 317
        Me.CountIcon8.TabStop = False
        Me.CountIcon8.Visible = False
        '
        'CountIcon7
        '
        Me.CountIcon7.Image = CType(resources.GetObject("Pic7.Image"), System.Drawing.Image)
        Me.CountIcon7.Location = New System.Drawing.Point(614, 163)
        Me.CountIcon7.Name = "CountIcon7"
        Me.CountIcon7.Size = New System.Drawing.Size(37, 37)
        Me.CountIcon7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountIcon7.TabIndex = 316
        Me.CountIcon7.TabStop = False
        Me.CountIcon7.Visible = False
        '
        'CountIcon6
        '
        Me.CountIcon6.Image = CType(resources.GetObject("Pic6.Image"), System.Drawing.Image)
        Me.CountIcon6.Location = New System.Drawing.Point(294, 104)
        Me.CountIcon6.Name = "CountIcon6"
        Me.CountIcon6.Size = New System.Drawing.Size(37, 37)
        Me.CountIcon6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountIcon6.TabIndex = 315
        Me.CountIcon6.TabStop = False
        Me.CountIcon6.Visible = False
        '
        'LevelButton8
        '
        Me.LevelButton8.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LevelButton8.DisableImage = My.Resources.Resources.共通グレー
        Me.LevelButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LevelButton8.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LevelButton8.ForeColor = System.Drawing.Color.White
        Me.LevelButton8.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton8.Location = New System.Drawing.Point(352, 219)
        Me.LevelButton8.Name = "LevelButton8"
        Me.LevelButton8.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton8.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton8.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton8.TabIndex = 309
        Me.LevelButton8.TabStop = False
        Me.LevelButton8.Tag = "8"
        Me.LevelButton8.Text = "百ます計算"
        Me.LevelButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton8.UseVisualStyleBackColor = True
        '
        'LevelButton7
        '
        Me.LevelButton7.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LevelButton7.DisableImage = My.Resources.Resources.共通グレー
        Me.LevelButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LevelButton7.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LevelButton7.ForeColor = System.Drawing.Color.White
        Me.LevelButton7.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton7.Location = New System.Drawing.Point(352, 160)
        Me.LevelButton7.Name = "LevelButton7"
        Me.LevelButton7.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton7.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton7.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton7.TabIndex = 308
        Me.LevelButton7.TabStop = False
        Me.LevelButton7.Tag = "7"
        Me.LevelButton7.Text = "十ます計算"
        Me.LevelButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton7.UseVisualStyleBackColor = True
        '
        'LevelButton6
        '
        Me.LevelButton6.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LevelButton6.DisableImage = My.Resources.Resources.共通グレー
        Me.LevelButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LevelButton6.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LevelButton6.ForeColor = System.Drawing.Color.White
        Me.LevelButton6.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton6.Location = New System.Drawing.Point(32, 101)
        Me.LevelButton6.Name = "LevelButton6"
        Me.LevelButton6.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton6.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton6.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton6.TabIndex = 307
        Me.LevelButton6.TabStop = False
        Me.LevelButton6.Tag = "6"
        Me.LevelButton6.Text = "たりない●のかずは？"
        Me.LevelButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton6.UseVisualStyleBackColor = True
        '
        'CountIcon9
        '
        Me.CountIcon9.Image = CType(resources.GetObject("Pic9.Image"), System.Drawing.Image)
        Me.CountIcon9.Location = New System.Drawing.Point(614, 104)
        Me.CountIcon9.Name = "CountIcon9"
        Me.CountIcon9.Size = New System.Drawing.Size(37, 37)
        Me.CountIcon9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountIcon9.TabIndex = 319
        Me.CountIcon9.TabStop = False
        Me.CountIcon9.Visible = False
        '
        'LevelButton9
        '
        Me.LevelButton9.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LevelButton9.DisableImage = My.Resources.Resources.共通グレー
        Me.LevelButton9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LevelButton9.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LevelButton9.ForeColor = System.Drawing.Color.White
        Me.LevelButton9.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton9.Location = New System.Drawing.Point(352, 101)
        Me.LevelButton9.Name = "LevelButton9"
        Me.LevelButton9.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton9.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton9.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton9.TabIndex = 318
        Me.LevelButton9.TabStop = False
        Me.LevelButton9.Tag = "9"
        Me.LevelButton9.Text = "りょうてのともだち　１００もん"
        Me.LevelButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton9.UseVisualStyleBackColor = True
        '
        'LevelButton1
        '
        Me.LevelButton1.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LevelButton1.DisableImage = My.Resources.Resources.共通グレー
        Me.LevelButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LevelButton1.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LevelButton1.ForeColor = System.Drawing.Color.White
        Me.LevelButton1.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton1.Location = New System.Drawing.Point(32, 160)
        Me.LevelButton1.Name = "LevelButton1"
        Me.LevelButton1.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton1.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton1.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton1.TabIndex = 302
        Me.LevelButton1.TabStop = False
        Me.LevelButton1.Tag = "1"
        Me.LevelButton1.Text = "５さがし"
        Me.LevelButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton1.UseVisualStyleBackColor = True
        '
        'LevelButton2
        '
        Me.LevelButton2.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LevelButton2.DisableImage = My.Resources.Resources.共通グレー
        Me.LevelButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LevelButton2.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LevelButton2.ForeColor = System.Drawing.Color.White
        Me.LevelButton2.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton2.Location = New System.Drawing.Point(32, 219)
        Me.LevelButton2.Name = "LevelButton2"
        Me.LevelButton2.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton2.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton2.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton2.TabIndex = 303
        Me.LevelButton2.TabStop = False
        Me.LevelButton2.Tag = "2"
        Me.LevelButton2.Text = "１０さがし"
        Me.LevelButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton2.UseVisualStyleBackColor = True
        '
        'LevelButton3
        '
        Me.LevelButton3.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LevelButton3.DisableImage = My.Resources.Resources.共通グレー
        Me.LevelButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LevelButton3.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LevelButton3.ForeColor = System.Drawing.Color.White
        Me.LevelButton3.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton3.Location = New System.Drawing.Point(32, 278)
        Me.LevelButton3.Name = "LevelButton3"
        Me.LevelButton3.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton3.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton3.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton3.TabIndex = 304
        Me.LevelButton3.TabStop = False
        Me.LevelButton3.Tag = "3"
        Me.LevelButton3.Text = "かたてのともだち　１０もん"
        Me.LevelButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.LevelButton3.UseVisualStyleBackColor = True
        '
        'LevelButton4
        '
        Me.LevelButton4.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LevelButton4.DisableImage = My.Resources.Resources.共通グレー
        Me.LevelButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LevelButton4.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LevelButton4.ForeColor = System.Drawing.Color.White
        Me.LevelButton4.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton4.Location = New System.Drawing.Point(32, 337)
        Me.LevelButton4.Name = "LevelButton4"
        Me.LevelButton4.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton4.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton4.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton4.TabIndex = 305
        Me.LevelButton4.TabStop = False
        Me.LevelButton4.Tag = "4"
        Me.LevelButton4.Text = "りょうてのともだち　１０もん"
        Me.LevelButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton4.UseVisualStyleBackColor = True
        '
        'LevelButton5
        '
        Me.LevelButton5.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LevelButton5.DisableImage = My.Resources.Resources.共通グレー
        Me.LevelButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LevelButton5.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LevelButton5.ForeColor = System.Drawing.Color.White
        Me.LevelButton5.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton5.Location = New System.Drawing.Point(32, 396)
        Me.LevelButton5.Name = "LevelButton5"
        Me.LevelButton5.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton5.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton5.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton5.TabIndex = 306
        Me.LevelButton5.TabStop = False
        Me.LevelButton5.Tag = "5"
        Me.LevelButton5.Text = "かたてのともだち　１００もん"
        Me.LevelButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton5.UseVisualStyleBackColor = True
        '
        'CountIcon1
        '
        Me.CountIcon1.Image = CType(resources.GetObject("Pic1.Image"), System.Drawing.Image)
        Me.CountIcon1.Location = New System.Drawing.Point(294, 163)
        Me.CountIcon1.Name = "CountIcon1"
        Me.CountIcon1.Size = New System.Drawing.Size(37, 37)
        Me.CountIcon1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountIcon1.TabIndex = 310
        Me.CountIcon1.TabStop = False
        Me.CountIcon1.Visible = False
        '
        'CountIcon2
        '
        Me.CountIcon2.Image = CType(resources.GetObject("Pic2.Image"), System.Drawing.Image)
        Me.CountIcon2.Location = New System.Drawing.Point(294, 222)
        Me.CountIcon2.Name = "CountIcon2"
        Me.CountIcon2.Size = New System.Drawing.Size(37, 37)
        Me.CountIcon2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountIcon2.TabIndex = 311
        Me.CountIcon2.TabStop = False
        Me.CountIcon2.Visible = False
        '
        'CountIcon3
        '
        Me.CountIcon3.Image = CType(resources.GetObject("Pic3.Image"), System.Drawing.Image)
        Me.CountIcon3.Location = New System.Drawing.Point(294, 281)
        Me.CountIcon3.Name = "CountIcon3"
        Me.CountIcon3.Size = New System.Drawing.Size(37, 37)
        Me.CountIcon3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountIcon3.TabIndex = 312
        Me.CountIcon3.TabStop = False
        Me.CountIcon3.Visible = False
        '
        'CountIcon4
        '
        Me.CountIcon4.Image = CType(resources.GetObject("Pic4.Image"), System.Drawing.Image)
        Me.CountIcon4.Location = New System.Drawing.Point(294, 340)
        Me.CountIcon4.Name = "CountIcon4"
        Me.CountIcon4.Size = New System.Drawing.Size(37, 37)
        Me.CountIcon4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountIcon4.TabIndex = 313
        Me.CountIcon4.TabStop = False
        Me.CountIcon4.Visible = False
        '
        'CountIcon5
        '
        Me.CountIcon5.Image = CType(resources.GetObject("Pic5.Image"), System.Drawing.Image)
        Me.CountIcon5.Location = New System.Drawing.Point(294, 399)
        Me.CountIcon5.Name = "CountIcon5"
        Me.CountIcon5.Size = New System.Drawing.Size(37, 37)
        Me.CountIcon5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountIcon5.TabIndex = 314
        Me.CountIcon5.TabStop = False
        Me.CountIcon5.Visible = False
        '
        'CountIcon10
        '
        Me.CountIcon10.Image = CType(resources.GetObject("Pic10.Image"), System.Drawing.Image)
        Me.CountIcon10.Location = New System.Drawing.Point(614, 281)
        Me.CountIcon10.Name = "CountIcon10"
        Me.CountIcon10.Size = New System.Drawing.Size(37, 37)
        Me.CountIcon10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountIcon10.TabIndex = 321
        Me.CountIcon10.TabStop = False
        Me.CountIcon10.Visible = False
        '
        'LevelButton10
        '
        Me.LevelButton10.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LevelButton10.DisableImage = My.Resources.Resources.共通グレー
        Me.LevelButton10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LevelButton10.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LevelButton10.ForeColor = System.Drawing.Color.White
        Me.LevelButton10.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton10.Location = New System.Drawing.Point(352, 278)
        Me.LevelButton10.Name = "LevelButton10"
        Me.LevelButton10.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton10.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton10.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton10.TabIndex = 320
        Me.LevelButton10.TabStop = False
        Me.LevelButton10.Tag = "10"
        Me.LevelButton10.Text = "九九　トレ"
        Me.LevelButton10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton10.UseVisualStyleBackColor = True
        '
        'CountIcon11
        '
        Me.CountIcon11.Image = CType(resources.GetObject("Pic11.Image"), System.Drawing.Image)
        Me.CountIcon11.Location = New System.Drawing.Point(614, 340)
        Me.CountIcon11.Name = "CountIcon11"
        Me.CountIcon11.Size = New System.Drawing.Size(37, 37)
        Me.CountIcon11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountIcon11.TabIndex = 323
        Me.CountIcon11.TabStop = False
        Me.CountIcon11.Visible = False
        '
        'LevelButton11
        '
        Me.LevelButton11.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LevelButton11.DisableImage = My.Resources.Resources.共通グレー
        Me.LevelButton11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LevelButton11.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LevelButton11.ForeColor = System.Drawing.Color.White
        Me.LevelButton11.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton11.Location = New System.Drawing.Point(352, 337)
        Me.LevelButton11.Name = "LevelButton11"
        Me.LevelButton11.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton11.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton11.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton11.TabIndex = 322
        Me.LevelButton11.TabStop = False
        Me.LevelButton11.Tag = "11"
        Me.LevelButton11.Text = "九九ます計算（きほん）"
        Me.LevelButton11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton11.UseVisualStyleBackColor = True
        '
        'CountIcon12
        '
        Me.CountIcon12.Image = CType(resources.GetObject("Pic12.Image"), System.Drawing.Image)
        Me.CountIcon12.Location = New System.Drawing.Point(614, 399)
        Me.CountIcon12.Name = "CountIcon12"
        Me.CountIcon12.Size = New System.Drawing.Size(37, 37)
        Me.CountIcon12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountIcon12.TabIndex = 325
        Me.CountIcon12.TabStop = False
        Me.CountIcon12.Visible = False
        '
        'LevelButton12
        '
        Me.LevelButton12.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LevelButton12.DisableImage = My.Resources.Resources.共通グレー
        Me.LevelButton12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LevelButton12.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LevelButton12.ForeColor = System.Drawing.Color.White
        Me.LevelButton12.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton12.Location = New System.Drawing.Point(352, 396)
        Me.LevelButton12.Name = "LevelButton12"
        Me.LevelButton12.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton12.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton12.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton12.TabIndex = 324
        Me.LevelButton12.TabStop = False
        Me.LevelButton12.Tag = "12"
        Me.LevelButton12.Text = "九九ます計算（おうよう１）"
        Me.LevelButton12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton12.UseVisualStyleBackColor = True
        '
        'CountIcon13
        '
        Me.CountIcon13.Image = CType(resources.GetObject("Pic13.Image"), System.Drawing.Image)
        Me.CountIcon13.Location = New System.Drawing.Point(901, 58)
        Me.CountIcon13.Name = "CountIcon13"
        Me.CountIcon13.Size = New System.Drawing.Size(37, 37)
        Me.CountIcon13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountIcon13.TabIndex = 327
        Me.CountIcon13.TabStop = False
        Me.CountIcon13.Visible = False
        '
        'LevelButton13
        '
        Me.LevelButton13.ActiveImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LevelButton13.DisableImage = My.Resources.Resources.共通グレー
        Me.LevelButton13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LevelButton13.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LevelButton13.ForeColor = System.Drawing.Color.White
        Me.LevelButton13.HoverImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton13.Location = New System.Drawing.Point(672, 101)
        Me.LevelButton13.Name = "LevelButton13"
        Me.LevelButton13.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton13.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton13.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton13.TabIndex = 326
        Me.LevelButton13.TabStop = False
        Me.LevelButton13.Tag = "13"
        Me.LevelButton13.Text = "九九ます計算（おうよう２）"
        Me.LevelButton13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton13.UseVisualStyleBackColor = True
        '
        'fすうトレコンテンツ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.CountIcon13)
        Me.Controls.Add(Me.LevelButton13)
        Me.Controls.Add(Me.CountIcon12)
        Me.Controls.Add(Me.LevelButton12)
        Me.Controls.Add(Me.CountIcon11)
        Me.Controls.Add(Me.LevelButton11)
        Me.Controls.Add(Me.CountIcon10)
        Me.Controls.Add(Me.LevelButton10)
        Me.Controls.Add(Me.CountIcon9)
        Me.Controls.Add(Me.LevelButton9)
        Me.Controls.Add(Me.CountIcon8)
        Me.Controls.Add(Me.CountIcon7)
        Me.Controls.Add(Me.CountIcon6)
        Me.Controls.Add(Me.CountIcon5)
        Me.Controls.Add(Me.CountIcon4)
        Me.Controls.Add(Me.CountIcon3)
        Me.Controls.Add(Me.CountIcon2)
        Me.Controls.Add(Me.CountIcon1)
        Me.Controls.Add(Me.LevelButton8)
        Me.Controls.Add(Me.LevelButton7)
        Me.Controls.Add(Me.LevelButton6)
        Me.Controls.Add(Me.LevelButton5)
        Me.Controls.Add(Me.LevelButton4)
        Me.Controls.Add(Me.LevelButton3)
        Me.Controls.Add(Me.LevelButton2)
        Me.Controls.Add(Me.LevelButton1)
        Me.Controls.Add(Me.GcButtonBack)
        Me.Controls.Add(Me.Lname)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fすうトレコンテンツ"
        CType(Me.CountIcon8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountIcon7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountIcon6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountIcon9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountIcon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountIcon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountIcon3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountIcon4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountIcon5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountIcon10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountIcon11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountIcon12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountIcon13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lname As System.Windows.Forms.Label
    Friend WithEvents GcButtonBack As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents CountIcon8 As System.Windows.Forms.PictureBox
    Friend WithEvents CountIcon7 As System.Windows.Forms.PictureBox
    Friend WithEvents CountIcon6 As System.Windows.Forms.PictureBox
    Friend WithEvents LevelButton8 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton7 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton6 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents CountIcon9 As System.Windows.Forms.PictureBox
    Friend WithEvents LevelButton9 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton1 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton2 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton3 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton4 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton5 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents CountIcon1 As System.Windows.Forms.PictureBox
    Friend WithEvents CountIcon2 As System.Windows.Forms.PictureBox
    Friend WithEvents CountIcon3 As System.Windows.Forms.PictureBox
    Friend WithEvents CountIcon4 As System.Windows.Forms.PictureBox
    Friend WithEvents CountIcon5 As System.Windows.Forms.PictureBox
    Friend WithEvents CountIcon10 As System.Windows.Forms.PictureBox
    Friend WithEvents LevelButton10 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents CountIcon11 As System.Windows.Forms.PictureBox
    Friend WithEvents LevelButton11 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents CountIcon12 As System.Windows.Forms.PictureBox
    Friend WithEvents LevelButton12 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents CountIcon13 As System.Windows.Forms.PictureBox
    Friend WithEvents LevelButton13 As GrapeCity.Win.Buttons.GcShapeButton
End Class
