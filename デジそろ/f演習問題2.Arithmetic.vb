' Animates abacus multiplication and division exercises on PicSoroban. Each routine scales both
' operands to whole numbers and sets the starting number at a column exponent. It then sends each
' bead move to 演習そろばん処理 as an amount added to the running board value. Both routines keep the
' shared _decimalShift at 0 for the first placement and set it for every later step. At the end
' they pass the board value divided by 10000 to Set_gTama, clone gTama into gTamaB, redraw with
' Get_Soroban演習 and reset _decimalShift to 0. The home button asks for confirmation before
' returning to the menu.
Partial Public Class f演習問題2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Multiplies the abacus way: Su1 is set at the left, its digits are worked from the rightmost,
    ''' each is multiplied by every digit of Su2 with the products added to the right, and then that
    ''' digit of Su1 is cleared. The board ends at Su1 × Su2 × 10^(swichi − 1 − digits of Su2) for
    ''' the scaled operands; for 23 × 4, swichi is 7, 23 is set as 230,000,000 and the board ends at
    ''' 9,200,000, that is 92 × 10^5.
    ''' </summary>
    Private Sub 掛け算処理2(Su1 As Decimal, Su2 As Decimal, waits As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim min1 As String
        Dim min2 As String
        Dim kuri1 As Decimal
        Dim kuri2 As Decimal
        Dim kuri3 As Decimal
        Dim suji As Decimal
        Dim keta As Integer
        Dim shousuKeta As Integer
        Dim mudan1 As String
        Dim mudan2 As String
        Dim swichi As Integer
        Dim shiftWk As Integer
        Dim d As Decimal


        _decimalShift = 0
        'もんだいをつくります
        min1 = CStr(Su1)
        min2 = CStr(Su2)
        mudan1 = min1
        If mudan1.IndexOf(".") = -1 Then
            shousuKeta = 0
        Else
            shousuKeta = Len(mudan1) - 1 - mudan1.IndexOf(".")
        End If
        keta = shousuKeta
        mudan1 = CStr(Su2)
        If mudan1.IndexOf(".") = -1 Then
            keta = keta + Len(mudan1)
        Else
            keta = keta + Len(mudan1) - 1
        End If
        ' Rounds the digit count up to a multiple of 3 and adds 1, with a floor of 7: 3 digits
        ' gives Fix(1.99999)·3+1 = 4, raised to 7; 8 digits gives 3·3+1 = 10.
        keta = CInt(Fix(keta / 3 + 0.99999) * 3 + 1)
        If keta < 7 Then
            keta = 7
        End If
        mudan1 = CStr(Su1)
        mudan2 = CStr(Su2)

        ' shiftWk stays 0 when both operands are whole; otherwise it starts at 200 + keta + 1 and
        ' is reduced by the digits of Su2's integer part plus 1, so 34.5 takes off 3.
        If mudan1.IndexOf(".") = -1 And mudan2.IndexOf(".") = -1 Then
            shiftWk = 0
        Else
            shiftWk = 200 + keta + 1
            mudan1 = CStr(Fix(Su2))
            ' For Su2 below 1 the point is removed and the digits reparsed; deleting the reparsed
            ' digits leaves only the leading zeros, whose count less 2 is added: 0.05 gives "005",
            ' then "00", so +0.
            If mudan1 = "0" Then
                mudan1 = CStr(Su2)
                mudan1 = mudan1.Replace(".", "")
                d = CDec(mudan1)
                mudan2 = CStr(d)
                mudan1 = mudan1.Replace(mudan2, "")
                shiftWk = shiftWk + Len(mudan1) - 2
            Else
                shiftWk = shiftWk - Len(mudan1) - 1
            End If
        End If
        ' swichi, the exponent where Su1 is set, drops by Su1's decimal places while Su1 is
        ' multiplied up to a whole number, e.g. 1.25 becomes 125 and swichi falls by 2.
        mudan1 = min1
        If mudan1.IndexOf(".") = -1 Then
            swichi = keta
        Else
            swichi = keta - (Len(mudan1) - 1 - mudan1.IndexOf("."))
            Su1 = Su1 * 10 ^ (Len(mudan1) - 1 - mudan1.IndexOf("."))
            min1 = CStr(Su1)
        End If
        mudan1 = min2
        If mudan1.IndexOf(".") = -1 Then
        Else
            Su2 = Su2 * 10 ^ (Len(mudan1) - 1 - mudan1.IndexOf("."))
            min2 = CStr(Su2)
        End If
        kuri1 = Su1 * 10 ^ swichi
        '処理
        演習そろばん処理(PicSoroban, 0, kuri1, waits)
        ' kuri2 starts at 0 and from here holds the board value; each later step is sent as a
        ' delta against it and then added, even when a zero delta sends no animation.
        kuri2 += kuri1

        _decimalShift = shiftWk

        '下
        For i = 1 To Len(min1)
            ' The i-th digit of Su1 counted from the right, at its place value, so the last digit
            ' is worked first.
            kuri1 = Mid(min1, Len(min1) - i + 1, 1) * 10 ^ (i - 1)
            For j = 1 To Len(min2)
                suji = CDec(Mid(min2, j, 1))
                ' Each digit of Su2 places its product one column further right; for 23 × 4 the
                ' first product is 3·4·10^5 = 1,200,000.
                kuri3 = kuri1 * suji * 10 ^ (swichi - 2 - j + 1)
                If kuri3 <> 0 Then
                    演習そろばん処理(PicSoroban, kuri2, kuri3, waits)
                End If
                kuri2 = kuri2 + kuri3
            Next
            ' After all its products are added, this digit of Su1 is cleared from its setting
            ' column swichi + i − 1; in 23 × 4 the 3 goes as −30,000,000.
            kuri3 = Mid(min1, Len(min1) - i + 1, 1) * 10 ^ (swichi + i - 1) * -1
            If kuri3 <> 0 Then
                演習そろばん処理(PicSoroban, kuri2, kuri3, waits)
            End If
            kuri2 = kuri2 + kuri3
        Next

        Set_gTama(kuri2 / 10000)
        '2以降のそろばん
        gTamaB = gTama.Clone
        PicSoroban.Image = Get_Soroban演習(PicSoroban, CStr(kuri2), _decimalShift, 0, 0, 0)
        PicSoroban.Refresh()
        _decimalShift = 0
    End Sub

    ''' <summary>
    ''' Divides the abacus way: the dividend is set, then for each quotient digit from the left the
    ''' digit is set and its product with every divisor digit is taken off. For 7 ÷ 2 with LabelMon2
    ''' not empty the quotient digits are "35": 7 is set as 70,000,000, 3 is set at 10^9 and 6×10^7
    ''' removed, 5 at 10^8 and 10^7 removed, leaving 3,500,000,000.
    ''' </summary>
    Private Sub 割り算処理2(Su1 As Decimal, Su2 As Decimal, waits As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim min1 As String
        Dim min2 As String
        Dim kuri1 As Decimal
        Dim kuri2 As Decimal
        Dim mudan1 As String
        Dim mudan2 As String
        Dim mudan3 As String
        Dim swichi As Decimal
        Dim harisuu As Decimal
        Dim flg As Integer
        Dim keta2 As Decimal
        Dim kuriagekurisuto As Decimal
        Dim amari As Decimal
        Dim amari2 As Decimal
        Dim suuti As Integer
        Dim kuri3 As Decimal
        Dim kuri4 As Decimal
        Dim suchi As Integer
        Dim suchimudan As String
        Dim shiftWk As Integer
        Dim d As Decimal


        harisuu = Su1 / Su2
        ' flg is how many decimal digits of the quotient are worked: 4 when LabelMon2 is empty, 1
        ' otherwise, 0 when the division is exact; kuriagekurisuto is the quotient cut to those
        ' digits and written as a whole number.
        If LabelMon2.Text = "" Then
            flg = 4
        Else
            flg = 1
        End If
        If Su1 / Su2 = Fix(Su1 / Su2) Then
            flg = 0
        End If
        kuri3 = 0
        amari = Su1
        amari2 = Su2
        If flg = 0 Then
            kuriagekurisuto = Fix(Su1 / Su2)
        Else
            kuriagekurisuto = Fix(Su1 * 10 ^ flg / Su2)
        End If
        min1 = CStr(amari)
        min2 = CStr(amari2)
        suchimudan = CStr(kuriagekurisuto)

        suuti = 0
        mudan1 = CStr(Fix(Su1))
        ' keta2, the exponent where the dividend is set, is 4 when its integer part has more than
        ' 6 digits and 7 otherwise, reduced by the dividend's decimal places, with 3 added back in
        ' the shorter case.
        If Len(mudan1) > 6 Then
            If min1.IndexOf(".") = -1 Then
                keta2 = 4
            Else
                keta2 = 4 - (Len(min1) - 1 - min1.IndexOf("."))
                suuti = Len(min1) - 1 - min1.IndexOf(".")
            End If
        Else
            If min1.IndexOf(".") = -1 Then
                keta2 = 7
            Else
                keta2 = 7 - (Len(min1) - 1 - min1.IndexOf(".")) + 3
                suuti = Len(min1) - 1 - min1.IndexOf(".")
            End If
        End If

        mudan1 = CStr(Su1)
        mudan2 = CStr(Su2)
        mudan3 = CStr(harisuu)
        ' shiftWk is set only when dividend, divisor or quotient has a point, with the Su2
        ' correction added rather than subtracted as in multiplication; 7 ÷ 2 gives 200 + 7 + 0 +
        ' 1, then +2, so 210.
        If mudan1.IndexOf(".") = -1 And mudan2.IndexOf(".") = -1 And mudan3.IndexOf(".") = -1 Then
            shiftWk = 0
        Else
            shiftWk = 200 + keta2 + suuti + 1
            mudan1 = CStr(Fix(Su2))
            If mudan1 = "0" Then
                mudan1 = CStr(Su2)
                mudan1 = mudan1.Replace(".", "")
                d = CDec(mudan1)
                mudan2 = CStr(d)
                mudan1 = mudan1.Replace(mudan2, "")
                shiftWk = shiftWk + 2 - Len(mudan1)
            Else
                shiftWk = shiftWk + Len(mudan1) + 1
            End If
        End If

        '節の数合わせる
        '小数点ケース
        If min1.IndexOf(".") = -1 Then
        Else
            Su1 = Su1 * 10 ^ (Len(min1) - 1 - min1.IndexOf("."))
            amari = Su1
            min1 = CStr(amari)
        End If
        '小数点ケース
        If min2.IndexOf(".") = -1 Then
        Else
            Su2 = Su2 * 10 ^ (Len(min2) - 1 - min2.IndexOf("."))
            amari2 = Su2
            min2 = CStr(amari2)
        End If
        ' When the first dividend digit is not smaller than first divisor digit times first
        ' quotient digit, suchi is 1 and the quotient sits one column further left; for 7 ÷ 2, 7 ≥
        ' 2 × 3, so swichi is 8.
        kuri4 = CDec(Mid(min2, 1, 1))
        kuri1 = CDec(Mid(CStr(kuriagekurisuto), 1, 1))
        kuri2 = kuri4 * kuri1
        kuri4 = CDec(Mid(min1, 1, 1))
        If Not kuri4 < kuri2 Then
            swichi = keta2 + Len(min1) + 1 - Len(suchimudan) + 2 - 1
            suchi = 1
        Else
            swichi = keta2 + Len(min1) + 1 - Len(suchimudan) + 1 - 1
            suchi = 0
        End If

        kuri2 = amari * 10 ^ keta2
        演習そろばん処理(PicSoroban, kuri3, kuri2, waits)
        kuri3 += kuri2

        _decimalShift = shiftWk

        For i = 1 To Len(suchimudan)
            kuri4 = Mid(suchimudan, i, 1) * 10 ^ (Len(suchimudan) - i)
            ' A zero quotient digit sends no steps at all.
            If kuri4 <> 0 Then
                kuri2 = kuri4 * 10 ^ swichi
                演習そろばん処理(PicSoroban, kuri3, kuri2, waits)
                kuri3 += kuri2
                For j = 1 To Len(min2)
                    kuri4 = CDec(Mid(suchimudan, i, 1))
                    kuri1 = CDec(Mid(min2, j, 1))
                    mudan1 = CStr(kuri4 * kuri1)
                    ' Each quotient-digit × divisor-digit product is subtracted at exponent keta2
                    ' + dividend digits − i − j + suchi, moving right along the divisor.
                    kuri2 = kuri4 * kuri1 * 10 ^ ((keta2 + Len(min1) - i - j) + suchi) * -1
                    If kuri2 <> 0 Then
                        演習そろばん処理(PicSoroban, kuri3, kuri2, waits)
                    End If
                    kuri3 += kuri2
                Next
            End If
        Next

        Set_gTama(kuri3 / 10000)
        '2以降のそろばん
        gTamaB = gTama.Clone
        PicSoroban.Image = Get_Soroban演習(PicSoroban, CStr(kuri3), _decimalShift, 0, 0, 0)
        PicSoroban.Refresh()
        _decimalShift = 0
    End Sub
    'モン構造体
    Private Structure ProblemEntry
        Public mondai As String
    End Structure
    'もにっち構造体
    Private Structure moniti
        Public mondai As String
    End Structure
    'キー構造体
    Private Structure ControlLayout
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
    End Structure

    Private Sub GcLabelMon_Click(sender As Object, e As EventArgs) Handles GcLabelMon.Click

    End Sub

    ''' <summary>
    ''' ShowDialog blocks until fMsgbox closes; then gMsgFlg 1 opens fそろばんメニュー and closes this form,
    ''' while 0 or any other value leaves it open.
    ''' </summary>
    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click
        PlaySound(My.Resources.sousa)
        gMsgKbn = 0
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""
        fMsgbox.ShowDialog()
        Select Case gMsgFlg
            Case 0
                'キャンセル
            Case 1
                fそろばんメニュー.Show()
                Me.Close()
        End Select
    End Sub

End Class
