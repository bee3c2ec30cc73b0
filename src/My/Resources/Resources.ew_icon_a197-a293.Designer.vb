Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property ew_icon_a197() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a197", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a198() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a198", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a199() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a199", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a202() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a202", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a203() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a203", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a204() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a204", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a205() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a205", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a206() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a206", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a207() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a207", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a208() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a208", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a209() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a209", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a212() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a212", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a213() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a213", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a214() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a214", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a215() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a215", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a216() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a216", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a217() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a217", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a218() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a218", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a219() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a219", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a220() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a220", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a221", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a222() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a222", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a223() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a223", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a224() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a224", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a225() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a225", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a226() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a226", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a227() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a227", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a228() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a228", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a229() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a229", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a230() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a230", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a231() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a231", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a232() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a232", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a233() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a233", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a234() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a234", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a235() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a235", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a236() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a236", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a237() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a237", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a238() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a238", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a239() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a239", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a240() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a240", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a241() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a241", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a242() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a242", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a243() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a243", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a244() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a244", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a245() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a245", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a246() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a246", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a247() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a247", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a248() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a248", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a249() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a249", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a250", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a251() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a251", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a252() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a252", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a253() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a253", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a254() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a254", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a255() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a255", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a256", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a257() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a257", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a258() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a258", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a259() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a259", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a260() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a260", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a263() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a263", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a264() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a264", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a265() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a265", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a266() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a266", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a267() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a267", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a268() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a268", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a269() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a269", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a270() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a270", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a271() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a271", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a272() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a272", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a273() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a273", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a274() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a274", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a275() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a275", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a276() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a276", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a277() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a277", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a278() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a278", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a279() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a279", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a280() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a280", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a281() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a281", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a282() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a282", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a283() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a283", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a284() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a284", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a285() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a285", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a286() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a286", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a287() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a287", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a288() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a288", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a289() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a289", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a290() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a290", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a291() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a291", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a292() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a292", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a293() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a293", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
