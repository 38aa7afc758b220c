Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("デジそろ.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  すべてについて、現在のスレッドの CurrentUICulture プロパティをオーバーライドします
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  (ストリーム) に類似した型 System.IO.UnmanagedMemoryStream のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _1_珠を弾く() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1_珠を弾く", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (ストリーム) に類似した型 System.IO.UnmanagedMemoryStream のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2_そろばんの珠を揃える() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_2_そろばんの珠を揃える", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (ストリーム) に類似した型 System.IO.UnmanagedMemoryStream のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _3_すべての５珠を上げる() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_3_すべての５珠を上げる", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _6閉じる() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("6閉じる", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _6開く() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("6開く", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _7閉じる() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("7閉じる", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _7開く() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("7開く", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _8閉じる() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("8閉じる", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _8開く() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("8開く", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _8開く1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("8開く1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _9閉じる() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("9閉じる", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _9開く() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("9開く", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ストリーム) に類似した型 System.IO.UnmanagedMemoryStream のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Answer() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Answer", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (ストリーム) に類似した型 System.IO.UnmanagedMemoryStream のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Buzzer() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Buzzer", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (ストリーム) に類似した型 System.IO.UnmanagedMemoryStream のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property correct() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("correct", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (ストリーム) に類似した型 System.IO.UnmanagedMemoryStream のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property countdown() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("countdown", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (ストリーム) に類似した型 System.IO.UnmanagedMemoryStream のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property incorrect() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("incorrect", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (ストリーム) に類似した型 System.IO.UnmanagedMemoryStream のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property level_clear() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("level_clear", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (ストリーム) に類似した型 System.IO.UnmanagedMemoryStream のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Pi() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Pi", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (ストリーム) に類似した型 System.IO.UnmanagedMemoryStream のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property sousa() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("sousa", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property String1() As String
            Get
                Return ResourceManager.GetString("String1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property キャラクター1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("キャラクター1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property キャラクター2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("キャラクター2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property せいかいメーター_ベース() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("せいかいメーター_ベース", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property せいかいメーター_緑光() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("せいかいメーター_緑光", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property せいかいメーター_金光() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("せいかいメーター_金光", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property せいかいメーター_銀光() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("せいかいメーター_銀光", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property せいかいメーター_銅光() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("せいかいメーター_銅光", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property せいかいメーター赤枠緑用() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("せいかいメーター赤枠緑用", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property せいかいメーター赤枠金銀銅用() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("せいかいメーター赤枠金銀銅用", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property そろばんのきほん_マウスオン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("そろばんのきほん_マウスオン", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property そろばんのきほん_レベル() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("そろばんのきほん_レベル", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property そろばんのきほん_レベル選択_マウスオン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("そろばんのきほん_レベル選択_マウスオン", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property そろばんのきほん_レベル選択_通常() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("そろばんのきほん_レベル選択_通常", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property そろばんのきほん_通常() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("そろばんのきほん_通常", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ソロバン大_てんグリーン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ソロバン大_てんグリーン", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ソロバン大_わくグリーン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ソロバン大_わくグリーン", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ソロバン大_中央てんグリーン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ソロバン大_中央てんグリーン", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ソロバン大_通常() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ソロバン大_通常", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ソロバン小() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ソロバン小", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バツ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バツ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property フラッシュあんざん_レベル() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("フラッシュあんざん_レベル", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property フラッシュあんざん_レベル選択_マウスオン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("フラッシュあんざん_レベル選択_マウスオン", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property フラッシュあんざん_レベル選択_通常() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("フラッシュあんざん_レベル選択_通常", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property マル() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("マル", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property よみあげあんざん_レベル() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("よみあげあんざん_レベル", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property よみあげあんざん_レベル選択_マウスオン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("よみあげあんざん_レベル選択_マウスオン", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property よみあげあんざん_レベル選択_通常() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("よみあげあんざん_レベル選択_通常", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property よみあげざん_レベル() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("よみあげざん_レベル", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property よみあげざん_レベル選択_マウスオン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("よみあげざん_レベル選択_マウスオン", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property よみあげざん_レベル選択_通常() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("よみあげざん_レベル選択_通常", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property レベル共通グレー() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("レベル共通グレー", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property レベル選択_共通グレーアウト() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("レベル選択_共通グレーアウト", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 人差指() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("人差指", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 人差指L() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("人差指L", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 共通グレー() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("共通グレー", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 演習問題枠() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("演習問題枠", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 演習枠() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("演習枠", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 王冠大_緑() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("王冠大_緑", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 王冠大_金() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("王冠大_金", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 王冠大_銀() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("王冠大_銀", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 王冠大_銅() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("王冠大_銅", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 王冠小_緑() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("王冠小_緑", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 王冠小_金() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("王冠小_金", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 王冠小_銀() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("王冠小_銀", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 王冠小_銅() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("王冠小_銅", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 珠大_グリーン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("珠大_グリーン", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 珠大_通常() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("珠大_通常", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 珠小_グリーン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("珠小_グリーン", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 珠小_通常() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("珠小_通常", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  (ビットマップ) に類似した型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 親指() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("親指", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
