Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _28911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _29911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_29911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _30910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
