' Holds the state of a times-table grid form: two 11-slot label arrays, an 11-by-11 answer table,
' a digit array and a stopwatch, plus construction and disposal.
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Editors.Fields


Partial Public Class f九九ます計算
    Inherits System.Windows.Forms.Form

    Dim components As System.ComponentModel.IContainer
    ''' <summary>
    ''' VB array bounds are inclusive, so each of these arrays has 11 slots, indexed 0 to 10.
    ''' </summary>
    Dim TopLabels(10) As Object
    Dim SideLabels(10) As Object
    Dim LAnswer(10, 10) As Object  '出題された問題の正しい答。

    Dim Digits(10) As Integer
    Dim _stopwatch As New System.Diagnostics.Stopwatch

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso (components IsNot Nothing) Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
