' Declares the form's working arrays and stopwatch, builds its controls in the constructor, and
' frees its component container on disposal.
Partial Public Class f演習すうトレともだち
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A bound of 10 gives 11 slots, indices 0 to 10.
    ''' </summary>
    Dim _labelTexts(10) As Object
    Dim _labelList(10) As Object
    Dim LAnswer(10) As Object
    Dim _gradeLabels(10) As Object
    Dim _numbers(10) As Integer
    Dim _stopwatch As Stopwatch = New Stopwatch
    ''' <summary>
    ''' 101 rows by 2 columns of integers.
    ''' </summary>
    Dim _monCells(100, 1) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if the container's disposal throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
