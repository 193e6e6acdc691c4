Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item099() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item099", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item102() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item102", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item103() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item103", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item104() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item104", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item105() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item105", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item106() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item106", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item107() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item107", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item108() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item108", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item109() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item109", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item112() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item112", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item135() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item135", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item136() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item136", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item137() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item137", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item138() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item138", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item139() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item139", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item140() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item140", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item141() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item141", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item142() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item142", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item143() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item143", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item144() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item144", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item145() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item145", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item146() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item146", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item147() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item147", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item148() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item148", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item149() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item149", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item151() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item151", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item152() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item152", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item153() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item153", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item154() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item154", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item155() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item155", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item156() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item156", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item157() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item157", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item158() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item158", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item159() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item159", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item160() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item160", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item161", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item162", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item163() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item163", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item164() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item164", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item165() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item165", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item166() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item166", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item167() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item167", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item168() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item168", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item169() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item169", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item170() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item170", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item171() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item171", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item172() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item172", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item173() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item173", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item174() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item174", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item175() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item175", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item176() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item176", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item177() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item177", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item178() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item178", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item179() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item179", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item180() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item180", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item181() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item181", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item182() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item182", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item183() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item183", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item184() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item184", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item185() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item185", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item186() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item186", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item187() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item187", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item188() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item188", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item189() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item189", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item190() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item190", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item191() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item191", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item192() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item192", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item193() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item193", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item194() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item194", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item195() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item195", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item196() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item196", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item197() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item197", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item198() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item198", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item199() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item199", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item202() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item202", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item203() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item203", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item204() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item204", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item205() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item205", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item206() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item206", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item207() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item207", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item208() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item208", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item209() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item209", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item212() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item212", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item213() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item213", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item214() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item214", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item215() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item215", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item216() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item216", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item217() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item217", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item218() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item218", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item219() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item219", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item220() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item220", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item221", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item222() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item222", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item223() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item223", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item224() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item224", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item225() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item225", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item226() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item226", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item227() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item227", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item228() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item228", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item229() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item229", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item230() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item230", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item231() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item231", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item232() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item232", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item233() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item233", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item234() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item234", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item235() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item235", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item236() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item236", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item237() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item237", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item238() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item238", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
