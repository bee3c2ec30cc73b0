Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property ew_icon_a489() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a489", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a49", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a490() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a490", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a491() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a491", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a492() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a492", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a493() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a493", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a494() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a494", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a495() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a495", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a496() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a496", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a497() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a497", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a498() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a498", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a499() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a499", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a503() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a503", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a504() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a504", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a505() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a505", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a506() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a506", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a507() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a507", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a508() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a508", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a509() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a509", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a51", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a513() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a513", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a514() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a514", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a515() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a515", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a516() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a516", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a517() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a517", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a518() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a518", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a52", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a53", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a54", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a55", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a56", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a57() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a57", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a58() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a58", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a59", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a60", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a61", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a62", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a63() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a63", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a65() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a65", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a66() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a66", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a67", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a68", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a69() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a69", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a70", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a702() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a702", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a703() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a703", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a704() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a704", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a705() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a705", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a706() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a706", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a707() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a707", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a708() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a708", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a709() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a709", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a71", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a712() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a712", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a713() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a713", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a714() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a714", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a715() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a715", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a716() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a716", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a717() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a717", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a718() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a718", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a719() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a719", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a72() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a72", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a720() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a720", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a721() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a721", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a722() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a722", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a723() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a723", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a724() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a724", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a725() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a725", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a726() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a726", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a727() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a727", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a728() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a728", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a729() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a729", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a73() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a73", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a730() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a730", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a731() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a731", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a732() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a732", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a733() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a733", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a734() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a734", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a735() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a735", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a736() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a736", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a737() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a737", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a738() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a738", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a739() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a739", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a74", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a740() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a740", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a741() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a741", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a742() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a742", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a743() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a743", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a744() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a744", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a745() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a745", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a746() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a746", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a747() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a747", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ew_icon_a748() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a748", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
