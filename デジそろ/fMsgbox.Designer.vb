<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMsgbox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMsgbox))
        Me.GcLabelTitle = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShapeButton2 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeButton1 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.SuspendLayout()
        '
        'GcLabelTitle
        '
        Me.GcLabelTitle.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelTitle.Location = New System.Drawing.Point(57, 8)
        Me.GcLabelTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelTitle.Name = "GcLabelTitle"
        Me.GcLabelTitle.Size = New System.Drawing.Size(306, 26)
        Me.GcLabelTitle.TabIndex = 363
        Me.GcLabelTitle.Text = "めにゅーに　もどります"
        Me.GcLabelTitle.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelTitle.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLabel1
        '
        Me.GcLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(57, 55)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(306, 26)
        Me.GcLabel1.TabIndex = 364
        Me.GcLabel1.Text = "もんだいの　とちゅうのばあい"
        Me.GcLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLabel2
        '
        Me.GcLabel2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(57, 81)
        Me.GcLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(306, 26)
        Me.GcLabel2.TabIndex = 365
        Me.GcLabel2.Text = "さいしょから　やりなおしに"
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLabel3
        '
        Me.GcLabel3.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel3.Location = New System.Drawing.Point(57, 107)
        Me.GcLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(306, 26)
        Me.GcLabel3.TabIndex = 366
        Me.GcLabel3.Text = "なりますが、よろしいですか？"
        Me.GcLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLabel4
        '
        Me.GcLabel4.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel4.Location = New System.Drawing.Point(57, 133)
        Me.GcLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel4.Name = "GcLabel4"
        Me.GcLabel4.Size = New System.Drawing.Size(306, 26)
        Me.GcLabel4.TabIndex = 367
        Me.GcLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcShapeButton2.Location = New System.Drawing.Point(205, 172)
        Me.GcShapeButton2.Name = "GcShapeButton2"
        Me.GcShapeButton2.NormalImage = CType(resources.GetObject("GcShapeButton2.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton2.PressedImage = CType(resources.GetObject("GcShapeButton2.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton2.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton2.TabIndex = 368
        Me.GcShapeButton2.TabStop = False
        Me.GcShapeButton2.Text = "いいえ"
        Me.GcShapeButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton2.UseVisualStyleBackColor = True
        '
        'GcShapeButton1
        '
        Me.GcShapeButton1.ActiveImage = CType(resources.GetObject("GcShapeButton1.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton1.DisableImage = CType(resources.GetObject("GcShapeButton1.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton1.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton1.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton1.HoverImage = CType(resources.GetObject("GcShapeButton1.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton1.Location = New System.Drawing.Point(44, 172)
        Me.GcShapeButton1.Name = "GcShapeButton1"
        Me.GcShapeButton1.NormalImage = CType(resources.GetObject("GcShapeButton1.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton1.PressedImage = CType(resources.GetObject("GcShapeButton1.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton1.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton1.TabIndex = 369
        Me.GcShapeButton1.TabStop = False
        Me.GcShapeButton1.Text = "はい"
        Me.GcShapeButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton1.UseVisualStyleBackColor = True
        '
        'fMsgbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(374, 224)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcShapeButton1)
        Me.Controls.Add(Me.GcShapeButton2)
        Me.Controls.Add(Me.GcLabel4)
        Me.Controls.Add(Me.GcLabel3)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.GcLabelTitle)
        Me.Font = New System.Drawing.Font("メイリオ", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fMsgbox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GcLabelTitle As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcShapeButton2 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton1 As GrapeCity.Win.Buttons.GcShapeButton
End Class
