<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DTttscheck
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
        Me.Speaker = New CreateSystem.DTalker.DTtts()
        Me.SuspendLayout()
        '
        'Speaker
        '
        Me.Speaker.Event_EndInputStream = true
        Me.Speaker.Location = New System.Drawing.Point(-3, -9)
        Me.Speaker.Name = "Speaker"
        Me.Speaker.Size = New System.Drawing.Size(203, 51)
        Me.Speaker.Speed = 5
        Me.Speaker.StreamFormat = CType(39,CreateSystem.DTalker.DTtts.SpeechAudioFormatType)
        Me.Speaker.TabIndex = 233
        Me.Speaker.Visible = false
        Me.Speaker.VoiceName = "けいこ"
        Me.Speaker.Volume = 10
        '
        'DTttscheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(67, 33)
        Me.ControlBox = false
        Me.Controls.Add(Me.Speaker)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "DTttscheck"
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents Speaker As CreateSystem.DTalker.DTtts
End Class
