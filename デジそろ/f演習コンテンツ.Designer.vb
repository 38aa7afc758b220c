<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f演習コンテンツ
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f演習コンテンツ))
        Me.Lname = New System.Windows.Forms.Label()
        Me.PrevButton = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.NextButton = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelPicture12 = New System.Windows.Forms.PictureBox()
        Me.LevelPicture11 = New System.Windows.Forms.PictureBox()
        Me.LevelPicture10 = New System.Windows.Forms.PictureBox()
        Me.LevelPicture9 = New System.Windows.Forms.PictureBox()
        Me.LevelPicture8 = New System.Windows.Forms.PictureBox()
        Me.LevelPicture7 = New System.Windows.Forms.PictureBox()
        Me.LevelPicture6 = New System.Windows.Forms.PictureBox()
        Me.LevelPicture5 = New System.Windows.Forms.PictureBox()
        Me.LevelPicture4 = New System.Windows.Forms.PictureBox()
        Me.LevelPicture3 = New System.Windows.Forms.PictureBox()
        Me.LevelPicture2 = New System.Windows.Forms.PictureBox()
        Me.LevelPicture1 = New System.Windows.Forms.PictureBox()
        Me.GcButtonBack = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton12 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton11 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton10 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton9 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton8 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton7 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton6 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton5 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton4 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton3 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton2 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LevelButton1 = New GrapeCity.Win.Buttons.GcShapeButton()
        CType(Me.LevelPicture12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LevelPicture11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LevelPicture10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LevelPicture9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LevelPicture8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LevelPicture7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LevelPicture6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LevelPicture5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LevelPicture4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LevelPicture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LevelPicture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LevelPicture1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Lname.TabIndex = 293
        Me.Lname.Text = "よみあげざん　レベル１"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrevButton
        '
        Me.PrevButton.ActiveImage = CType(resources.GetObject("BL.ActiveImage"), System.Drawing.Image)
        Me.PrevButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PrevButton.DisableImage = CType(resources.GetObject("BL.DisableImage"), System.Drawing.Image)
        Me.PrevButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrevButton.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.PrevButton.ForeColor = System.Drawing.Color.White
        Me.PrevButton.HoverImage = CType(resources.GetObject("BL.HoverImage"), System.Drawing.Image)
        Me.PrevButton.Location = New System.Drawing.Point(149, 445)
        Me.PrevButton.Name = "PrevButton"
        Me.PrevButton.NormalImage = CType(resources.GetObject("BL.NormalImage"), System.Drawing.Image)
        Me.PrevButton.PressedImage = CType(resources.GetObject("BL.PressedImage"), System.Drawing.Image)
        Me.PrevButton.Size = New System.Drawing.Size(125, 40)
        Me.PrevButton.TabIndex = 307
        Me.PrevButton.TabStop = False
        Me.PrevButton.Text = "⇐"
        Me.PrevButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PrevButton.UseVisualStyleBackColor = True
        Me.PrevButton.Visible = False
        '
        'NextButton
        '
        Me.NextButton.ActiveImage = CType(resources.GetObject("BR.ActiveImage"), System.Drawing.Image)
        Me.NextButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextButton.DisableImage = CType(resources.GetObject("BR.DisableImage"), System.Drawing.Image)
        Me.NextButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextButton.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.NextButton.ForeColor = System.Drawing.Color.White
        Me.NextButton.HoverImage = CType(resources.GetObject("BR.HoverImage"), System.Drawing.Image)
        Me.NextButton.Location = New System.Drawing.Point(274, 445)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.NormalImage = CType(resources.GetObject("BR.NormalImage"), System.Drawing.Image)
        Me.NextButton.PressedImage = CType(resources.GetObject("BR.PressedImage"), System.Drawing.Image)
        Me.NextButton.Size = New System.Drawing.Size(125, 40)
        Me.NextButton.TabIndex = 306
        Me.NextButton.TabStop = False
        Me.NextButton.Text = "⇒"
        Me.NextButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.NextButton.UseVisualStyleBackColor = True
        Me.NextButton.Visible = False
        '
        'LevelPicture12
        '
        Me.LevelPicture12.Image = CType(resources.GetObject("Pic12.Image"), System.Drawing.Image)
        Me.LevelPicture12.Location = New System.Drawing.Point(767, 390)
        Me.LevelPicture12.Name = "LevelPicture12"
        Me.LevelPicture12.Size = New System.Drawing.Size(37, 37)
        Me.LevelPicture12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LevelPicture12.TabIndex = 305
        Me.LevelPicture12.TabStop = False
        Me.LevelPicture12.Visible = False
        '
        'LevelPicture11
        '
        Me.LevelPicture11.Image = CType(resources.GetObject("Pic11.Image"), System.Drawing.Image)
        Me.LevelPicture11.Location = New System.Drawing.Point(767, 331)
        Me.LevelPicture11.Name = "LevelPicture11"
        Me.LevelPicture11.Size = New System.Drawing.Size(37, 37)
        Me.LevelPicture11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LevelPicture11.TabIndex = 304
        Me.LevelPicture11.TabStop = False
        Me.LevelPicture11.Visible = False
        '
        'LevelPicture10
        '
        Me.LevelPicture10.Image = CType(resources.GetObject("Pic10.Image"), System.Drawing.Image)
        Me.LevelPicture10.Location = New System.Drawing.Point(767, 272)
        Me.LevelPicture10.Name = "LevelPicture10"
        Me.LevelPicture10.Size = New System.Drawing.Size(37, 37)
        Me.LevelPicture10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LevelPicture10.TabIndex = 303
        Me.LevelPicture10.TabStop = False
        Me.LevelPicture10.Visible = False
        '
        'LevelPicture9
        '
        Me.LevelPicture9.Image = CType(resources.GetObject("Pic9.Image"), System.Drawing.Image)
        Me.LevelPicture9.Location = New System.Drawing.Point(767, 213)
        Me.LevelPicture9.Name = "LevelPicture9"
        Me.LevelPicture9.Size = New System.Drawing.Size(37, 37)
        Me.LevelPicture9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LevelPicture9.TabIndex = 302
        Me.LevelPicture9.TabStop = False
        Me.LevelPicture9.Visible = False
        '
        'LevelPicture8
        '
        Me.LevelPicture8.Image = CType(resources.GetObject("Pic8.Image"), System.Drawing.Image)
        Me.LevelPicture8.Location = New System.Drawing.Point(767, 154)
        Me.LevelPicture8.Name = "LevelPicture8"
        Me.LevelPicture8.Size = New System.Drawing.Size(37, 37)
        Me.LevelPicture8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LevelPicture8.TabIndex = 301
        Me.LevelPicture8.TabStop = False
        Me.LevelPicture8.Visible = False
        '
        'LevelPicture7
        '
        Me.LevelPicture7.Image = CType(resources.GetObject("Pic7.Image"), System.Drawing.Image)
        Me.LevelPicture7.Location = New System.Drawing.Point(767, 95)
        Me.LevelPicture7.Name = "LevelPicture7"
        Me.LevelPicture7.Size = New System.Drawing.Size(37, 37)
        Me.LevelPicture7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LevelPicture7.TabIndex = 300
        Me.LevelPicture7.TabStop = False
        Me.LevelPicture7.Visible = False
        '
        'LevelPicture6
        '
        Me.LevelPicture6.Image = CType(resources.GetObject("Pic6.Image"), System.Drawing.Image)
        Me.LevelPicture6.Location = New System.Drawing.Point(417, 390)
        Me.LevelPicture6.Name = "LevelPicture6"
        Me.LevelPicture6.Size = New System.Drawing.Size(37, 37)
        Me.LevelPicture6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LevelPicture6.TabIndex = 299
        Me.LevelPicture6.TabStop = False
        Me.LevelPicture6.Visible = False
        '
        'LevelPicture5
        '
        Me.LevelPicture5.Image = CType(resources.GetObject("Pic5.Image"), System.Drawing.Image)
        Me.LevelPicture5.Location = New System.Drawing.Point(417, 331)
        Me.LevelPicture5.Name = "LevelPicture5"
        Me.LevelPicture5.Size = New System.Drawing.Size(37, 37)
        Me.LevelPicture5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LevelPicture5.TabIndex = 298
        Me.LevelPicture5.TabStop = False
        Me.LevelPicture5.Visible = False
        '
        'LevelPicture4
        '
        Me.LevelPicture4.Image = CType(resources.GetObject("Pic4.Image"), System.Drawing.Image)
        Me.LevelPicture4.Location = New System.Drawing.Point(417, 272)
        Me.LevelPicture4.Name = "LevelPicture4"
        Me.LevelPicture4.Size = New System.Drawing.Size(37, 37)
        Me.LevelPicture4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LevelPicture4.TabIndex = 297
        Me.LevelPicture4.TabStop = False
        Me.LevelPicture4.Visible = False
        '
        'LevelPicture3
        '
        Me.LevelPicture3.Image = CType(resources.GetObject("Pic3.Image"), System.Drawing.Image)
        Me.LevelPicture3.Location = New System.Drawing.Point(417, 213)
        Me.LevelPicture3.Name = "LevelPicture3"
        Me.LevelPicture3.Size = New System.Drawing.Size(37, 37)
        Me.LevelPicture3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LevelPicture3.TabIndex = 296
        Me.LevelPicture3.TabStop = False
        Me.LevelPicture3.Visible = False
        '
        'LevelPicture2
        '
        Me.LevelPicture2.Image = CType(resources.GetObject("Pic2.Image"), System.Drawing.Image)
        Me.LevelPicture2.Location = New System.Drawing.Point(417, 154)
        Me.LevelPicture2.Name = "LevelPicture2"
        Me.LevelPicture2.Size = New System.Drawing.Size(37, 37)
        Me.LevelPicture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LevelPicture2.TabIndex = 295
        Me.LevelPicture2.TabStop = False
        Me.LevelPicture2.Visible = False
        '
        'LevelPicture1
        '
        Me.LevelPicture1.Image = CType(resources.GetObject("Pic1.Image"), System.Drawing.Image)
        Me.LevelPicture1.Location = New System.Drawing.Point(417, 95)
        Me.LevelPicture1.Name = "LevelPicture1"
        Me.LevelPicture1.Size = New System.Drawing.Size(37, 37)
        Me.LevelPicture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LevelPicture1.TabIndex = 294
        Me.LevelPicture1.TabStop = False
        Me.LevelPicture1.Visible = False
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
        Me.GcButtonBack.TabIndex = 268
        Me.GcButtonBack.TabStop = False
        Me.GcButtonBack.Text = "もどる"
        Me.GcButtonBack.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonBack.UseVisualStyleBackColor = True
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
        Me.LevelButton12.Location = New System.Drawing.Point(505, 387)
        Me.LevelButton12.Name = "LevelButton12"
        Me.LevelButton12.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton12.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton12.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton12.TabIndex = 267
        Me.LevelButton12.TabStop = False
        Me.LevelButton12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LevelButton12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton12.UseVisualStyleBackColor = True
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
        Me.LevelButton11.Location = New System.Drawing.Point(505, 328)
        Me.LevelButton11.Name = "LevelButton11"
        Me.LevelButton11.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton11.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton11.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton11.TabIndex = 266
        Me.LevelButton11.TabStop = False
        Me.LevelButton11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LevelButton11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton11.UseVisualStyleBackColor = True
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
        Me.LevelButton10.Location = New System.Drawing.Point(505, 269)
        Me.LevelButton10.Name = "LevelButton10"
        Me.LevelButton10.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton10.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton10.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton10.TabIndex = 265
        Me.LevelButton10.TabStop = False
        Me.LevelButton10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LevelButton10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton10.UseVisualStyleBackColor = True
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
        Me.LevelButton9.Location = New System.Drawing.Point(505, 210)
        Me.LevelButton9.Name = "LevelButton9"
        Me.LevelButton9.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton9.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton9.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton9.TabIndex = 264
        Me.LevelButton9.TabStop = False
        Me.LevelButton9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LevelButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton9.UseVisualStyleBackColor = True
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
        Me.LevelButton8.Location = New System.Drawing.Point(505, 151)
        Me.LevelButton8.Name = "LevelButton8"
        Me.LevelButton8.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton8.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton8.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton8.TabIndex = 263
        Me.LevelButton8.TabStop = False
        Me.LevelButton8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.LevelButton7.Location = New System.Drawing.Point(505, 92)
        Me.LevelButton7.Name = "LevelButton7"
        Me.LevelButton7.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton7.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton7.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton7.TabIndex = 262
        Me.LevelButton7.TabStop = False
        Me.LevelButton7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.LevelButton6.Location = New System.Drawing.Point(155, 387)
        Me.LevelButton6.Name = "LevelButton6"
        Me.LevelButton6.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton6.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton6.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton6.TabIndex = 261
        Me.LevelButton6.TabStop = False
        Me.LevelButton6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LevelButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton6.UseVisualStyleBackColor = True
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
        Me.LevelButton5.Location = New System.Drawing.Point(155, 328)
        Me.LevelButton5.Name = "LevelButton5"
        Me.LevelButton5.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton5.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton5.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton5.TabIndex = 260
        Me.LevelButton5.TabStop = False
        Me.LevelButton5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LevelButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton5.UseVisualStyleBackColor = True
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
        Me.LevelButton4.Location = New System.Drawing.Point(155, 269)
        Me.LevelButton4.Name = "LevelButton4"
        Me.LevelButton4.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton4.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton4.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton4.TabIndex = 259
        Me.LevelButton4.TabStop = False
        Me.LevelButton4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LevelButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton4.UseVisualStyleBackColor = True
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
        Me.LevelButton3.Location = New System.Drawing.Point(155, 210)
        Me.LevelButton3.Name = "LevelButton3"
        Me.LevelButton3.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton3.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton3.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton3.TabIndex = 258
        Me.LevelButton3.TabStop = False
        Me.LevelButton3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LevelButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton3.UseVisualStyleBackColor = True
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
        Me.LevelButton2.Location = New System.Drawing.Point(155, 151)
        Me.LevelButton2.Name = "LevelButton2"
        Me.LevelButton2.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton2.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton2.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton2.TabIndex = 257
        Me.LevelButton2.TabStop = False
        Me.LevelButton2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LevelButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton2.UseVisualStyleBackColor = True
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
        Me.LevelButton1.Location = New System.Drawing.Point(155, 92)
        Me.LevelButton1.Name = "LevelButton1"
        Me.LevelButton1.NormalImage = My.Resources.Resources.そろばんのきほん_通常
        Me.LevelButton1.PressedImage = My.Resources.Resources.そろばんのきほん_マウスオン
        Me.LevelButton1.Size = New System.Drawing.Size(257, 43)
        Me.LevelButton1.TabIndex = 256
        Me.LevelButton1.TabStop = False
        Me.LevelButton1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LevelButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LevelButton1.UseVisualStyleBackColor = True
        '
        'f演習コンテンツ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.PrevButton)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.LevelPicture12)
        Me.Controls.Add(Me.LevelPicture11)
        Me.Controls.Add(Me.LevelPicture10)
        Me.Controls.Add(Me.LevelPicture9)
        Me.Controls.Add(Me.LevelPicture8)
        Me.Controls.Add(Me.LevelPicture7)
        Me.Controls.Add(Me.LevelPicture6)
        Me.Controls.Add(Me.LevelPicture5)
        Me.Controls.Add(Me.LevelPicture4)
        Me.Controls.Add(Me.LevelPicture3)
        Me.Controls.Add(Me.LevelPicture2)
        Me.Controls.Add(Me.LevelPicture1)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcButtonBack)
        Me.Controls.Add(Me.LevelButton12)
        Me.Controls.Add(Me.LevelButton11)
        Me.Controls.Add(Me.LevelButton10)
        Me.Controls.Add(Me.LevelButton9)
        Me.Controls.Add(Me.LevelButton8)
        Me.Controls.Add(Me.LevelButton7)
        Me.Controls.Add(Me.LevelButton6)
        Me.Controls.Add(Me.LevelButton5)
        Me.Controls.Add(Me.LevelButton4)
        Me.Controls.Add(Me.LevelButton3)
        Me.Controls.Add(Me.LevelButton2)
        Me.Controls.Add(Me.LevelButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f演習コンテンツ"
        Me.Text = " "
        CType(Me.LevelPicture12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LevelPicture11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LevelPicture10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LevelPicture9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LevelPicture8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LevelPicture7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LevelPicture6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LevelPicture5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LevelPicture4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LevelPicture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LevelPicture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LevelPicture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LevelButton1 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton2 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton3 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton4 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton5 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton6 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton7 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton8 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton9 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton10 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton11 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LevelButton12 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonBack As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Lname As Label
    Friend WithEvents LevelPicture1 As PictureBox
    Friend WithEvents LevelPicture2 As PictureBox
    Friend WithEvents LevelPicture3 As PictureBox
    Friend WithEvents LevelPicture4 As PictureBox
    Friend WithEvents LevelPicture5 As PictureBox
    Friend WithEvents LevelPicture6 As PictureBox
    Friend WithEvents LevelPicture12 As PictureBox
    Friend WithEvents LevelPicture11 As PictureBox
    Friend WithEvents LevelPicture10 As PictureBox
    Friend WithEvents LevelPicture9 As PictureBox
    Friend WithEvents LevelPicture8 As PictureBox
    Friend WithEvents LevelPicture7 As PictureBox
    Friend WithEvents PrevButton As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents NextButton As GrapeCity.Win.Buttons.GcShapeButton
End Class
