Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Friend Partial Module Resources
        
        Friend ReadOnly Property ew_icon_a749() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a749", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a750() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a750", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a751() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a751", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a752() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a752", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a753() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a753", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a754() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a754", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a755() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a755", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a756() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a756", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a757() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a757", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a758() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a758", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a759() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a759", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a76() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a76", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a760() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a760", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a761() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a761", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a762() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a762", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a763() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a763", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a764() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a764", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a765() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a765", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a766() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a766", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a767() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a767", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a768() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a768", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a769() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a769", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a77() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a77", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a770() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a770", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a771() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a771", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a772() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a772", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a773() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a773", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a774() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a774", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a775() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a775", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a776() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a776", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a777() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a777", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a778() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a778", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a779() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a779", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a78() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a78", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a780() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a780", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a781() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a781", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a782() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a782", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a783() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a783", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a784() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a784", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a785() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a785", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a786() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a786", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a787() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a787", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a788() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a788", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a789() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a789", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a79() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a79", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a790() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a790", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a791() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a791", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a792() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a792", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a793() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a793", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a794() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a794", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a795() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a795", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a796() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a796", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a797() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a797", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a798() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a798", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a799() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a799", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a80() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a80", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a802() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a802", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a803() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a803", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a804() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a804", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a805() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a805", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a806() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a806", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a807() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a807", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a808() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a808", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a809() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a809", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a81() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a81", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a812() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a812", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a813() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a813", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a814() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a814", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a815() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a815", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a816() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a816", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a817() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a817", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a818() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a818", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a819() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a819", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a82() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a82", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a820() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a820", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a821() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a821", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a822() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a822", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a823() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a823", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a824() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a824", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a825() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a825", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a826() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a826", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a827() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a827", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a828() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a828", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a83() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a83", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a84() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a84", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a85() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a85", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a86() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a86", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a87() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a87", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a88() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a88", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a89() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a89", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a90", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a91() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a91", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a92() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a92", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a93() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a93", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a94() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a94", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a95() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a95", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a96", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a97() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a97", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a98() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a98", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a99() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a99", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_d1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
