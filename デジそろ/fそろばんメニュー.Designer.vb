<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fそろばんメニュー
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fそろばんメニュー))
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonBack = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonFlash = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonYomiagean = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonYomiage = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonKihon = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.PicFlash = New System.Windows.Forms.PictureBox()
        Me.PicYomiagean = New System.Windows.Forms.PictureBox()
        Me.PicYomiage = New System.Windows.Forms.PictureBox()
        Me.PicKihon = New System.Windows.Forms.PictureBox()
        Me.GcButtonSutr = New GrapeCity.Win.Buttons.GcShapeButton()
        CType(Me.PicFlash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicYomiagean, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicYomiage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicKihon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 50)
        Me.Lname.Margin = New System.Windows.Forms.Padding(0)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 42)
        Me.Lname.TabIndex = 19
        Me.Lname.Text = "そろばん"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GcLabel1
        '
        Me.GcLabel1.BackColor = System.Drawing.Color.White
        Me.GcLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(358, 92)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(65, 60)
        Me.GcLabel1.TabIndex = 76
        Me.GcLabel1.Text = "レベル"
        Me.GcLabel1.TextHAlign = CType(3, GrapeCity.Win.Common.TextHAlign)
        Me.GcLabel1.TextVAlign = CType(2, GrapeCity.Win.Common.TextVAlign)
        '
        'GcLabel2
        '
        Me.GcLabel2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(358, 162)
        Me.GcLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(65, 60)
        Me.GcLabel2.TabIndex = 77
        Me.GcLabel2.Text = "レベル"
        Me.GcLabel2.TextHAlign = CType(3, GrapeCity.Win.Common.TextHAlign)
        Me.GcLabel2.TextVAlign = CType(2, GrapeCity.Win.Common.TextVAlign)
        '
        'GcLabel3
        '
        Me.GcLabel3.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel3.Location = New System.Drawing.Point(358, 232)
        Me.GcLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(65, 60)
        Me.GcLabel3.TabIndex = 78
        Me.GcLabel3.Text = "レベル"
        Me.GcLabel3.TextHAlign = CType(3, GrapeCity.Win.Common.TextHAlign)
        Me.GcLabel3.TextVAlign = CType(2, GrapeCity.Win.Common.TextVAlign)
        '
        'GcLabel4
        '
        Me.GcLabel4.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel4.Location = New System.Drawing.Point(358, 302)
        Me.GcLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel4.Name = "GcLabel4"
        Me.GcLabel4.Size = New System.Drawing.Size(65, 60)
        Me.GcLabel4.TabIndex = 79
        Me.GcLabel4.Text = "レベル"
        Me.GcLabel4.TextHAlign = CType(3, GrapeCity.Win.Common.TextHAlign)
        Me.GcLabel4.TextVAlign = CType(2, GrapeCity.Win.Common.TextVAlign)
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
        Me.GcButtonBack.Name = "GcButtonBack"
        Me.GcButtonBack.NormalImage = CType(resources.GetObject("GcButtonBack.NormalImage"), System.Drawing.Image)
        Me.GcButtonBack.PressedImage = CType(resources.GetObject("GcButtonBack.PressedImage"), System.Drawing.Image)
        Me.GcButtonBack.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonBack.TabIndex = 74
        Me.GcButtonBack.TabStop = False
        Me.GcButtonBack.Text = "もどる"
        Me.GcButtonBack.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonBack.UseVisualStyleBackColor = True
        '
        'GcButtonFlash
        '
        Me.GcButtonFlash.ActiveImage = CType(resources.GetObject("GcButtonFlash.ActiveImage"), System.Drawing.Image)
        Me.GcButtonFlash.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonFlash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonFlash.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonFlash.ForeColor = System.Drawing.Color.White
        Me.GcButtonFlash.HoverImage = CType(resources.GetObject("GcButtonFlash.HoverImage"), System.Drawing.Image)
        Me.GcButtonFlash.Location = New System.Drawing.Point(155, 302)
        Me.GcButtonFlash.Margin = New System.Windows.Forms.Padding(0)
        Me.GcButtonFlash.Name = "GcButtonFlash"
        Me.GcButtonFlash.NormalImage = CType(resources.GetObject("GcButtonFlash.NormalImage"), System.Drawing.Image)
        Me.GcButtonFlash.PressedImage = CType(resources.GetObject("GcButtonFlash.PressedImage"), System.Drawing.Image)
        Me.GcButtonFlash.Size = New System.Drawing.Size(200, 60)
        Me.GcButtonFlash.TabIndex = 73
        Me.GcButtonFlash.TabStop = False
        Me.GcButtonFlash.Text = "フラッシュけいさん"
        Me.GcButtonFlash.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonFlash.UseVisualStyleBackColor = True
        '
        'GcButtonYomiagean
        '
        Me.GcButtonYomiagean.ActiveImage = CType(resources.GetObject("GcButtonYomiagean.ActiveImage"), System.Drawing.Image)
        Me.GcButtonYomiagean.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonYomiagean.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonYomiagean.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonYomiagean.ForeColor = System.Drawing.Color.White
        Me.GcButtonYomiagean.HoverImage = CType(resources.GetObject("GcButtonYomiagean.HoverImage"), System.Drawing.Image)
        Me.GcButtonYomiagean.Location = New System.Drawing.Point(155, 232)
        Me.GcButtonYomiagean.Margin = New System.Windows.Forms.Padding(0)
        Me.GcButtonYomiagean.Name = "GcButtonYomiagean"
        Me.GcButtonYomiagean.NormalImage = CType(resources.GetObject("GcButtonYomiagean.NormalImage"), System.Drawing.Image)
        Me.GcButtonYomiagean.PressedImage = CType(resources.GetObject("GcButtonYomiagean.PressedImage"), System.Drawing.Image)
        Me.GcButtonYomiagean.Size = New System.Drawing.Size(200, 60)
        Me.GcButtonYomiagean.TabIndex = 72
        Me.GcButtonYomiagean.TabStop = False
        Me.GcButtonYomiagean.Text = "よみあげあんざん"
        Me.GcButtonYomiagean.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonYomiagean.UseVisualStyleBackColor = True
        '
        'GcButtonYomiage
        '
        Me.GcButtonYomiage.ActiveImage = CType(resources.GetObject("GcButtonYomiage.ActiveImage"), System.Drawing.Image)
        Me.GcButtonYomiage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonYomiage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonYomiage.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonYomiage.ForeColor = System.Drawing.Color.White
        Me.GcButtonYomiage.HoverImage = CType(resources.GetObject("GcButtonYomiage.HoverImage"), System.Drawing.Image)
        Me.GcButtonYomiage.Location = New System.Drawing.Point(155, 162)
        Me.GcButtonYomiage.Margin = New System.Windows.Forms.Padding(0)
        Me.GcButtonYomiage.Name = "GcButtonYomiage"
        Me.GcButtonYomiage.NormalImage = CType(resources.GetObject("GcButtonYomiage.NormalImage"), System.Drawing.Image)
        Me.GcButtonYomiage.PressedImage = CType(resources.GetObject("GcButtonYomiage.PressedImage"), System.Drawing.Image)
        Me.GcButtonYomiage.Size = New System.Drawing.Size(200, 60)
        Me.GcButtonYomiage.TabIndex = 71
        Me.GcButtonYomiage.TabStop = False
        Me.GcButtonYomiage.Text = "よみあげざん"
        Me.GcButtonYomiage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonYomiage.UseVisualStyleBackColor = True
        '
        'GcButtonKihon
        '
        Me.GcButtonKihon.ActiveImage = CType(resources.GetObject("GcButtonKihon.ActiveImage"), System.Drawing.Image)
        Me.GcButtonKihon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonKihon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonKihon.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonKihon.ForeColor = System.Drawing.Color.White
        Me.GcButtonKihon.HoverImage = CType(resources.GetObject("GcButtonKihon.HoverImage"), System.Drawing.Image)
        Me.GcButtonKihon.Location = New System.Drawing.Point(155, 92)
        Me.GcButtonKihon.Margin = New System.Windows.Forms.Padding(0)
        Me.GcButtonKihon.Name = "GcButtonKihon"
        Me.GcButtonKihon.NormalImage = CType(resources.GetObject("GcButtonKihon.NormalImage"), System.Drawing.Image)
        Me.GcButtonKihon.PressedImage = CType(resources.GetObject("GcButtonKihon.PressedImage"), System.Drawing.Image)
        Me.GcButtonKihon.Size = New System.Drawing.Size(200, 60)
        Me.GcButtonKihon.TabIndex = 70
        Me.GcButtonKihon.TabStop = False
        Me.GcButtonKihon.Text = "そろばんのきほん"
        Me.GcButtonKihon.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonKihon.UseVisualStyleBackColor = True
        '
        'PicFlash
        '
        Me.PicFlash.Location = New System.Drawing.Point(423, 320)
        Me.PicFlash.Margin = New System.Windows.Forms.Padding(0)
        Me.PicFlash.Name = "PicFlash"
        Me.PicFlash.Size = New System.Drawing.Size(426, 22)
        Me.PicFlash.TabIndex = 142
        Me.PicFlash.TabStop = False
        '
        'PicYomiagean
        '
        Me.PicYomiagean.Location = New System.Drawing.Point(423, 250)
        Me.PicYomiagean.Margin = New System.Windows.Forms.Padding(0)
        Me.PicYomiagean.Name = "PicYomiagean"
        Me.PicYomiagean.Size = New System.Drawing.Size(426, 22)
        Me.PicYomiagean.TabIndex = 141
        Me.PicYomiagean.TabStop = False
        '
        'PicYomiage
        '
        Me.PicYomiage.Location = New System.Drawing.Point(423, 180)
        Me.PicYomiage.Margin = New System.Windows.Forms.Padding(0)
        Me.PicYomiage.Name = "PicYomiage"
        Me.PicYomiage.Size = New System.Drawing.Size(426, 22)
        Me.PicYomiage.TabIndex = 140
        Me.PicYomiage.TabStop = False
        '
        'PicKihon
        '
        Me.PicKihon.Location = New System.Drawing.Point(423, 110)
        Me.PicKihon.Margin = New System.Windows.Forms.Padding(0)
        Me.PicKihon.Name = "PicKihon"
        Me.PicKihon.Size = New System.Drawing.Size(426, 22)
        Me.PicKihon.TabIndex = 139
        Me.PicKihon.TabStop = False
        '
        'GcButtonSutr
        '
        Me.GcButtonSutr.ActiveImage = CType(resources.GetObject("GcButtonSutr.ActiveImage"), System.Drawing.Image)
        Me.GcButtonSutr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonSutr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonSutr.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonSutr.ForeColor = System.Drawing.Color.White
        Me.GcButtonSutr.HoverImage = CType(resources.GetObject("GcButtonSutr.HoverImage"), System.Drawing.Image)
        Me.GcButtonSutr.Location = New System.Drawing.Point(155, 376)
        Me.GcButtonSutr.Margin = New System.Windows.Forms.Padding(0)
        Me.GcButtonSutr.Name = "GcButtonSutr"
        Me.GcButtonSutr.NormalImage = CType(resources.GetObject("GcButtonSutr.NormalImage"), System.Drawing.Image)
        Me.GcButtonSutr.PressedImage = CType(resources.GetObject("GcButtonSutr.PressedImage"), System.Drawing.Image)
        Me.GcButtonSutr.Size = New System.Drawing.Size(200, 60)
        Me.GcButtonSutr.TabIndex = 143
        Me.GcButtonSutr.TabStop = False
        Me.GcButtonSutr.Text = "すうトレ"
        Me.GcButtonSutr.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonSutr.UseVisualStyleBackColor = True
        '
        'fそろばんメニュー
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcButtonSutr)
        Me.Controls.Add(Me.GcLabel4)
        Me.Controls.Add(Me.GcLabel3)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.GcButtonBack)
        Me.Controls.Add(Me.GcButtonFlash)
        Me.Controls.Add(Me.GcButtonYomiagean)
        Me.Controls.Add(Me.GcButtonYomiage)
        Me.Controls.Add(Me.GcButtonKihon)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.PicFlash)
        Me.Controls.Add(Me.PicYomiagean)
        Me.Controls.Add(Me.PicYomiage)
        Me.Controls.Add(Me.PicKihon)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fそろばんメニュー"
        CType(Me.PicFlash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicYomiagean, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicYomiage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicKihon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lname As System.Windows.Forms.Label
    Friend WithEvents GcButtonBack As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonFlash As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonYomiagean As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonYomiage As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonKihon As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents PicKihon As PictureBox
    Friend WithEvents PicYomiage As PictureBox
    Friend WithEvents PicYomiagean As PictureBox
    Friend WithEvents PicFlash As PictureBox
    Friend WithEvents GcButtonSutr As GrapeCity.Win.Buttons.GcShapeButton
End Class
