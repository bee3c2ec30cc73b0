Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d66() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d66", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d67", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d68", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d69() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d69", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d70", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d71", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d72() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d72", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d73() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d73", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d74", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d76() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d76", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d77() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d77", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d78() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d78", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d79() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d79", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d80() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d80", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d81() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d81", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d82() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d82", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d83() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d83", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d84() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d84", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d85() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d85", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d86() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d86", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d87() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d87", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d88() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d88", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d89() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d89", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d90", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d91() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d91", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d92() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d92", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d93() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d93", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d94() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d94", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d95() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d95", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d96", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d97() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d97", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d98() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d98", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_d99() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_d99", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s102() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s102", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s103() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s103", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s104() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s104", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s105() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s105", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s106() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s106", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s107() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s107", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s108() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s108", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s109() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s109", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s112() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s112", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s113() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s113", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s114() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s114", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s115() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s115", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s116() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s116", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s117() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s117", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s118() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s118", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s119() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s119", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s121", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s122() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s122", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s123() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s123", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s124() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s124", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s125() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s125", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s126() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s126", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s127() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s127", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s129() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s129", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s130", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s131() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s131", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s132() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s132", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s133() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s133", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s134() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s134", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s135() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s135", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s136() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s136", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s137() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s137", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s138() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s138", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s139() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s139", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s140() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s140", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s141() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s141", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s142() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s142", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s143() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s143", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s144() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s144", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s145() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s145", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s146() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s146", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s147() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s147", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s148() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s148", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s149() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s149", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s151() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s151", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s152() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s152", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s153() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s153", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s154() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s154", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s155() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s155", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s156() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s156", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s157() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s157", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s158() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s158", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s159() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s159", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s160() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s160", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s161", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  type のローカリゼーションされた System.Drawing.Bitmap を検索します。
        '''</summary>
        Friend ReadOnly Property ew_icon_s162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_s162", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
