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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  厳密に型指定されたこのリソース クラスを使用して、すべての検索リソースに対し、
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

        Friend ReadOnly Property アイシャ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("アイシャ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property アイシャにょほほ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("アイシャにょほほ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property アルベルト_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("アルベルト_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property アルベルト羽なし_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("アルベルト羽なし_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property エルマン_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("エルマン_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ガラハゲ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ガラハゲ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property クジャラート兵_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("クジャラート兵_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property グレイ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("グレイ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property グレイむらさき_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("グレイむらさき_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property グレイ毛玉_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("グレイ毛玉_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property クローディア_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("クローディア_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property クローディアなきむし_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("クローディアなきむし_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ゲラハ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ゲラハ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property シフ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("シフ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property シフつのつの_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("シフつのつの_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ジャミル_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ジャミル_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ジャミルふわああああ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ジャミルふわああああ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ジャン_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ジャン_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property シルバー_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("シルバー_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property シルベン_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("シルベン_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ダーク_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ダーク_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ダウド_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ダウド_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ディアナ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ディアナ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property テオドール_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("テオドール_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property バーバラ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バーバラ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property バーバラ婆_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バーバラ婆_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property パトリック_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("パトリック_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property バファル帝国兵_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バファル帝国兵_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property バルハル戦士_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バルハル戦士_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ファラ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ファラ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ブラウ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブラウ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property フリーレ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("フリーレ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ホーク_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ホーク_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ホークカッパ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ホークカッパ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property まじカッパ_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("まじカッパ_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ミリアム_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ミリアム_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ラファエル_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ラファエル_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 兵士A_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("兵士A_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 兵士B_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("兵士B_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 女術師_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("女術師_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 女闘士_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("女闘士_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 戦士_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("戦士_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 殿下_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("殿下_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 海賊_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("海賊_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 竜騎士_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("竜騎士_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 詩人_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("詩人_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 赤魔道士_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("赤魔道士_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 騎士団騎士_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("騎士団騎士_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 魔術師_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("魔術師_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
