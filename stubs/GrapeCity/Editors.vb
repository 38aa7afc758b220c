' Stands in for the GrapeCity InputMan / Buttons controls for this project: GcTextBox, GcNumber, GcShortcut.
Imports System.ComponentModel
Imports System.Globalization

Namespace GrapeCity.Win.Editors

    Public Enum MaxMinBehavior
        Constrain
        KeepText
    End Enum

    ''' <summary>Filter drops line breaks from the text; the default 0 keeps them.</summary>
    Public Enum CrLfMode
        Filter = 1
    End Enum

    ''' <summary>Filter drops tab characters from the text; the default 0 keeps them.</summary>
    Public Enum TabCharMode
        Filter = 1
    End Enum

    ''' <summary>Flags: 1 = Left at the start leaves the box, 2 = Right at the end leaves it.</summary>
    Public Enum ExitOnLeftRightKey
        Both = 3
    End Enum

    Public Class KeyExitEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>What the text box and the number box share: KeyExit when the user leaves by keyboard.</summary>
    Public MustInherit Class GcEditBase
        Inherits TextBox
        Implements ISupportInitialize

        Private _align As ContentAlignment = ContentAlignment.MiddleLeft

        Public Event KeyExit(sender As Object, e As KeyExitEventArgs)

        Protected Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ContentAlignment As ContentAlignment
            Get
                Return _align
            End Get
            Set(value As ContentAlignment)
                _align = value
                Dim bits As Integer = value
                TextAlign = If((bits And &H222) <> 0, HorizontalAlignment.Center,
                               If((bits And &H444) <> 0, HorizontalAlignment.Right, HorizontalAlignment.Left))
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Moves the focus to the next (or previous) control and raises KeyExit.</summary>
        Friend Sub LeaveByKey(forward As Boolean)
            Dim top As Control = If(FindForm(), Parent)
            If top IsNot Nothing Then top.SelectNextControl(Me, forward, True, True, True)
            RaiseEvent KeyExit(Me, New KeyExitEventArgs())
        End Sub

        ' Enter goes to KeyDown/KeyUp (and to the shortcuts) instead of the form's dialog keys.
        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            If (keyData And Keys.KeyCode) = Keys.Enter AndAlso (keyData And Keys.Alt) = 0 Then Return True
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If (keyData And Not Keys.Shift) = Keys.Tab Then
                LeaveByKey((keyData And Keys.Shift) = 0)
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.KeyChar = ChrW(13) OrElse e.KeyChar = ChrW(10) Then e.Handled = True
        End Sub
    End Class

    Public Class GcTextBox
        Inherits GcEditBase

        Public Property AcceptsCrLf As CrLfMode
        Public Property AcceptsTabChar As TabCharMode
        Public Property ExitOnLeftRightKey As ExitOnLeftRightKey
        Public Property HighlightText As Boolean

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If HighlightText Then SelectAll()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled OrElse e.Modifiers <> Keys.None OrElse SelectionLength > 0 Then Return
            If e.KeyCode = Keys.Left AndAlso (ExitOnLeftRightKey And 1) <> 0 AndAlso SelectionStart = 0 Then
                LeaveByKey(False)
            ElseIf e.KeyCode = Keys.Right AndAlso (ExitOnLeftRightKey And 2) <> 0 AndAlso SelectionStart = TextLength Then
                LeaveByKey(True)
            Else
                Return
            End If
            e.Handled = True
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            Dim t As String = Text
            If AcceptsCrLf = CrLfMode.Filter Then t = t.Replace(vbCr, "").Replace(vbLf, "")
            If AcceptsTabChar = TabCharMode.Filter Then t = t.Replace(vbTab, "")
            If t <> Text Then
                Text = t    ' raises TextChanged again with the filtered text
                Return
            End If
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    ''' <summary>An integer box: Value follows the text, and typed digits are in Value by KeyUp.</summary>
    Public Class GcNumber
        Inherits GcEditBase

        Private _value As Decimal?

        Public Property MaxValue As Decimal = 999999999D
        Public Property MinValue As Decimal = -999999999D
        Public Property MaxMinBehavior As MaxMinBehavior
        Public Property ShowRecommendedValue As Boolean
        Public ReadOnly Property Fields As New Global.GrapeCity.Win.Editors.Fields.NumberFields()
        Public ReadOnly Property SideButtons As New List(Of SideButtonBase)

        Public Event ValueChanged As EventHandler

        Public Sub New()
            MyBase.New(Nothing)
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        ''' <summary>Nothing when the box is empty. Values out of MinValue..MaxValue are constrained.</summary>
        Public Property Value As Decimal?
            Get
                Return _value
            End Get
            Set(v As Decimal?)
                If v.HasValue Then v = Math.Min(MaxValue, Math.Max(MinValue, v.Value))
                Text = Format(v)
                SelectionStart = TextLength
                SetValue(v)
            End Set
        End Property

        Private Function Format(v As Decimal?) As String
            If Not v.HasValue Then Return ""
            Dim s As String = Math.Abs(v.Value).ToString(CultureInfo.InvariantCulture).PadLeft(Fields.IntegerPart.MinDigits, "0"c)
            Return If(v.Value < 0, "-" & s, s)
        End Function

        Private Sub SetValue(v As Decimal?)
            If v.HasValue = _value.HasValue AndAlso v.GetValueOrDefault() = _value.GetValueOrDefault() Then Return
            _value = v
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            ' A lone "-" is a sign waiting for its digits: the value is 0 meanwhile.
            Dim t As String = Text.Trim()
            Dim v As Decimal
            If t = "" Then
                SetValue(Nothing)
            ElseIf t = "-" Then
                SetValue(0D)
            ElseIf Decimal.TryParse(t, NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, v) Then
                SetValue(v)
            End If
            MyBase.OnTextChanged(e)
        End Sub

        ''' <summary>Puts the edited text in, unless it is no number or out of range (the text is then kept).</summary>
        Private Sub Edit(s As String, caret As Integer)
            Dim t As String = s
            If s <> "" AndAlso s <> "-" Then
                Dim v As Decimal
                If Not Decimal.TryParse(s, NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, v) Then Return
                If v > MaxValue OrElse v < MinValue Then Return
                t = Format(v)
            End If
            Dim tail As Integer = s.Length - caret
            Text = t
            SelectionStart = Math.Max(0, t.Length - tail)
            SelectionLength = 0
        End Sub

        Friend Sub SwitchSign()
            If [ReadOnly] OrElse MinValue >= 0 Then Return
            If Text.Trim() = "-" Then
                Text = ""
            ElseIf _value.GetValueOrDefault() = 0 Then
                Text = "-"
            ElseIf -_value.Value >= MinValue AndAlso -_value.Value <= MaxValue Then
                Value = -_value.Value
            End If
            SelectionStart = TextLength
        End Sub

        ' Digits and Backspace are applied on KeyDown, so Value holds them before KeyUp whatever order
        ' the key events come in.
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled OrElse [ReadOnly] OrElse e.Control OrElse e.Alt Then Return
            Dim d As Integer = -1
            If e.KeyCode >= Keys.D0 AndAlso e.KeyCode <= Keys.D9 AndAlso Not e.Shift Then d = e.KeyCode - Keys.D0
            If e.KeyCode >= Keys.NumPad0 AndAlso e.KeyCode <= Keys.NumPad9 Then d = e.KeyCode - Keys.NumPad0
            Dim s As String = Text, start As Integer = SelectionStart, len As Integer = SelectionLength
            If d >= 0 AndAlso _value.GetValueOrDefault() = 0 AndAlso len < s.Length Then
                ' A zero (or a lone sign) is replaced by the first digit, keeping the sign.
                Dim sign As String = If(s.TrimStart().StartsWith("-"), "-", "")
                Edit(sign & CStr(d), sign.Length + 1)
            ElseIf d >= 0 Then
                Edit(s.Substring(0, start) & CStr(d) & s.Substring(start + len), start + 1)
            ElseIf e.KeyCode = Keys.Back AndAlso (len > 0 OrElse start > 0) Then
                If len = 0 Then start -= 1 : len = 1
                Edit(s.Remove(start, len), start)
            ElseIf e.KeyCode <> Keys.Back Then
                Return
            End If
            e.Handled = True
            e.SuppressKeyPress = True
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            e.Handled = True
            If e.KeyChar = "-"c Then SwitchSign()
        End Sub
    End Class

    Public MustInherit Class SideButtonBase
        Inherits Component

        Public Property Name As String
    End Class

    Public Class DropDownButton
        Inherits SideButtonBase
    End Class

    ''' <summary>Keys with, for each, the object it acts on and the name of the action.</summary>
    Public Class ShortcutCollection
        Friend ReadOnly Keys As Keys(), Targets As Object(), Actions As String()

        Public Sub New(keys As Keys(), targets As Object(), actions As String())
            Me.Keys = keys
            Me.Targets = targets
            Me.Actions = actions
        End Sub
    End Class

    ''' <summary>Runs shortcut actions when their keys are pressed in the controls given to SetShortcuts.</summary>
    Public Class GcShortcut
        Inherits Component

        Private ReadOnly _map As New Dictionary(Of Control, ShortcutCollection)

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetShortcuts(target As Control, shortcuts As ShortcutCollection)
            If Not _map.ContainsKey(target) Then AddHandler target.KeyDown, AddressOf OnKeyDown
            _map(target) = shortcuts
        End Sub

        Private Sub OnKeyDown(sender As Object, e As KeyEventArgs)
            Dim sc As ShortcutCollection = _map(DirectCast(sender, Control))
            Dim i As Integer = Array.IndexOf(sc.Keys, e.KeyData)
            If e.Handled OrElse i < 0 Then Return
            Dim ctl As Control = If(TryCast(sc.Targets(i), Control), DirectCast(sender, Control))
            Select Case sc.Actions(i)
                Case "NextControl"
                    If TypeOf sender Is GcEditBase Then
                        DirectCast(sender, GcEditBase).LeaveByKey(True)
                    Else
                        CType(sender, Control).Parent?.SelectNextControl(CType(sender, Control), True, True, True, True)
                    End If
                Case "SetZero"
                    If TypeOf ctl Is GcNumber Then DirectCast(ctl, GcNumber).Value = 0D
                Case "ShortcutClear"
                    ctl.Text = ""
                Case "SwitchSign"
                    If TypeOf ctl Is GcNumber Then DirectCast(ctl, GcNumber).SwitchSign()
                Case "ApplyRecommendedValue"
                    ' No recommended value is ever set in this project, so there is nothing to apply.
                Case Else
                    Return
            End Select
            e.Handled = True
            e.SuppressKeyPress = True
        End Sub
    End Class

End Namespace

Namespace GrapeCity.Win.Editors.Fields

    Public Class NumberFields
        Public ReadOnly Property IntegerPart As New NumberIntegerPartField()
    End Class

    Public Class NumberIntegerPartField
        ''' <summary>Digits shown at least, padded with zeros.</summary>
        Public Property MinDigits As Integer = 1
    End Class

End Namespace
