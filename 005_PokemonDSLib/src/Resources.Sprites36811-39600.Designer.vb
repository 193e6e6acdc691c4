Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _37911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _386000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_386000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _386001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_386001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _386002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_386002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _386003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_386003", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _386010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_386010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _386011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_386011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _386012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_386012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _386013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_386013", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _38911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_38911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _39600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_39600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
