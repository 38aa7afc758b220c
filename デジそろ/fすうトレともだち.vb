' Declares a Windows Forms form that holds element arrays, a stopwatch and a two-column integer
' grid, and releases its designer container before the base form when disposed.
Option Strict On

Imports System.ComponentModel

Partial Public Class fすうトレともだち
    Inherits System.Windows.Forms.Form

    'ラベルの配列の名前

    Dim _labelTexts(10) As Object        '問題の式
    Dim _labelList(10) As Object
    Dim LAnswer(10) As Object   '答え
    Dim _guessLabels(10) As Object

    ''' <summary>
    ''' VB array bounds are inclusive, so each "(10)" array here has eleven slots, indices 0 through
    ''' 10.
    ''' </summary>
    Dim _numberCounts(10) As Integer

    Dim _stopwatch As New Stopwatch '時間

    ''' <summary>
    ''' Bounds (100, 1) give 101 rows by 2 columns.
    ''' </summary>
    Dim _recordGrid(100, 1) As Integer      '問題格納

#Region " Windows フォーム デザイナーで生成されたコード "

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    <DebuggerNonUserCode>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing unless the designer created it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so base cleanup happens even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

End Class
