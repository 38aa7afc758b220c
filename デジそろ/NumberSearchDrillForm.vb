' Holds the form's shared state in ten-element object and integer arrays, a ten-by-ten object
' array and a stopwatch. The constructor builds the designer controls, and Dispose frees the
' designer's components before the base form disposes itself.
Partial Class NumberSearchDrillForm
    Inherits System.Windows.Forms.Form

    Dim _cellLabels(9), _labelLeft(9), LAnswer(9, 9) As Object
    Dim _numbers(9) As Integer
    Dim _stopwatch As New Stopwatch()

    Public Sub New()
        InitializeComponent()
    End Sub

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

End Class
