' Records the position, size, font and visibility of every control on the form, including those
' inside containers, and then hides each one. The form's size is stored first in alData. One
' ControlLayout entry follows for each control, in the order GetAllControls returns them, so entry
' i+1 belongs to all(i).
Partial Class f演習問題1
    Inherits System.Windows.Forms.Form

    Private Sub iniResize()
        all = GetAllControls(Me)               'フォーム上の全てのコントロール
        alData = New ArrayList
        inCnt = 0

        Dim ini As ControlLayout               '構造体変数生成  
        ini.inSizet = New Size(Size.Width, Size.Height)    'フォームサイズ格納

        alData.Add(ini)   'ArrayListに構造体追加

        'コントロール情報保存と非表示
        For Each ct As Control In all

            Console.WriteLine(ct.Name & ct.Location.X)             'コントロール名出力

            ' When the loop ends, inCnt equals the number of controls, which is one less than
            ' alData.Count.
            inCnt = inCnt + 1                                      'コントロール配列カウント

            ini.inPoint = New Point(ct.Location.X, ct.Location.Y)  '座標取得
            ini.inSizet = New Size(ct.Size.Width, ct.Size.Height)  'サイズ取得
            ' The font name, size and style are copied.
            ini.inFont = New Font(ct.Font.Name, ct.Font.Size, ct.Font.Style)      'フォント取得
            ini.inVisible = ct.Visible                             'visible取得

            ct.Visible = False

            ' Because ini is a structure, Add stores a copy of it, so reusing ini on the next pass
            ' leaves earlier entries unchanged.
            alData.Add(ini)              'ArrayListに構造体追加            
        Next

        'フォームサイズ情報に戻す
        ini = CType(alData(0), ControlLayout)
    End Sub

    Public Function GetAllControls(ByVal top As Control) As Control()

        Dim retControls As New ArrayList

        For Each ctrl As Control In top.Controls

            ' Each parent is added before its children, giving a depth-first order.
            retControls.Add(ctrl)
            '再帰的に探す
            retControls.AddRange(GetAllControls(ctrl))

        Next


        ' A control with no children yields an empty array.
        Return CType(retControls.ToArray(GetType(Control)), Control())
    End Function
End Class
