Option Strict On
Option Explicit On

Namespace My.Resources
    
    Partial Friend Module Resources
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a391() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a391", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a392() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a392", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a393() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a393", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a394() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a394", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a395() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a395", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a396() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a396", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a397() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a397", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a398() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a398", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a399() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a399", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a403() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a403", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a404() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a404", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a405() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a405", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a406() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a406", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a407() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a407", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a408() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a408", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a409() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a409", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a412() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a412", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a413() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a413", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a414() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a414", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a415() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a415", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a416() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a416", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a417() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a417", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a418() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a418", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a419() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a419", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a420() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a420", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a421() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a421", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a422() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a422", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a423() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a423", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a424() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a424", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a425() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a425", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a426() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a426", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a427() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a427", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a428() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a428", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a429() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a429", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a430() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a430", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a431() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a431", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a432() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a432", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a433() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a433", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a434() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a434", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a435() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a435", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a436() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a436", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a437() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a437", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a438() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a438", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a439() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a439", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a440() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a440", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a441() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a441", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a442() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a442", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a443() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a443", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a444() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a444", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a445() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a445", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a446() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a446", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a447() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a447", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a448() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a448", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a449() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a449", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a450() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a450", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a453() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a453", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a454() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a454", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a455() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a455", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a456() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a456", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a457() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a457", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a458() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a458", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a459() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a459", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a46", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a460() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a460", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a461() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a461", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a462() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a462", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a463() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a463", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a464() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a464", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a465() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a465", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a466() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a466", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a467() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a467", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a468() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a468", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a469() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a469", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a47", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a470() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a470", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a471() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a471", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a472() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a472", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a473() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a473", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a474() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a474", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a475() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a475", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a476() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a476", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a477() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a477", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a478() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a478", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a479() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a479", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a480() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a480", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a481() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a481", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a482() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a482", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a483() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a483", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a484() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a484", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a485() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a485", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a486() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a486", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a487() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a487", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ew_icon_a488() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a488", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
