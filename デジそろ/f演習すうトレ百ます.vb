' Form class that holds an 11-element problem row, an 11-element answer row, an 11-by-11 answer
' grid, an integer list and a stopwatch, and builds and disposes its designer components.
Partial Public Class f演習すうトレ百ます
    Inherits Form

#Region "変数宣言"

    Private _problemValues() As Object = New Object(10) {}
    Private _answerValues() As Object = New Object(10) {}
    ''' <summary>
    ''' Bounds of 10 give indices 0 through 10 in each dimension, so the grid has 11 by 11 cells.
    ''' </summary>
    Private LAnswer(,) As Object = New Object(10, 10) {}
    Private _numberList(10) As Integer
    Private _stopwatch As New Stopwatch

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 使用中のリソースをすべてクリーンアップします。
    ''' </summary>
    ''' <param name="disposing">マネージリソースが破棄される場合 true、破棄されない場合は false です。</param>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if disposing the
        ' components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
