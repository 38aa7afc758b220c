' Holds the form's state (top and left label arrays, an answer grid, random numbers and a
' stopwatch) and releases designer components when disposed.
Partial Public Class fすうトレ百ます
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Dim TopLabels(10), LeftLabels(10), LAnswer(10, 10) As Object
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 11 integers, indices 0 through 10.
    ''' </summary>
    Dim RandomNumbers(10) As Integer
    Dim _stopwatch As New System.Diagnostics.Stopwatch

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if component disposal throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
