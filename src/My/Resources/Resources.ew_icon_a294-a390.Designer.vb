Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property ew_icon_a294() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a294", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a295() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a295", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a296() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a296", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a297() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a297", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a298() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a298", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a299() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a299", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a302() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a302", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a303() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a303", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a304() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a304", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a305() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a305", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a306() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a306", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a307() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a307", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a308() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a308", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a309() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a309", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a312() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a312", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a313() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a313", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a314() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a314", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a315() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a315", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a316() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a316", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a317() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a317", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a318() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a318", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a319() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a319", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a320() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a320", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a321", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a322() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a322", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a323() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a323", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a324() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a324", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a325() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a325", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a326() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a326", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a327() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a327", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a328() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a328", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a329() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a329", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a330() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a330", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a331() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a331", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a332() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a332", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a333() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a333", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a334() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a334", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a335() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a335", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a336() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a336", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a337() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a337", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a338() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a338", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a339() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a339", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a340() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a340", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a341() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a341", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a342() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a342", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a343() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a343", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a344() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a344", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a345() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a345", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a346() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a346", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a347() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a347", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a348() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a348", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a349() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a349", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a350() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a350", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a351() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a351", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a352() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a352", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a353() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a353", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a354() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a354", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a355() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a355", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a356() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a356", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a357() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a357", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a358() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a358", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a359() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a359", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a360() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a360", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a361() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a361", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a362() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a362", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a363() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a363", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a364() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a364", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a365() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a365", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a366() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a366", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a367() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a367", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a368() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a368", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a369() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a369", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a370() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a370", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a371() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a371", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a372() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a372", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a373() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a373", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a374() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a374", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a375() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a375", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a376() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a376", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a377() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a377", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a378() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a378", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a379() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a379", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a380() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a380", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a381() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a381", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a382() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a382", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a383() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a383", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a384() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a384", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a385() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a385", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a386() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a386", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a387() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a387", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a388() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a388", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a389() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a389", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ew_icon_a390() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ew_icon_a390", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
