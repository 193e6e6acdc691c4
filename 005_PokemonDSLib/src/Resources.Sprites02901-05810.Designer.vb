Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _02901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_02901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _02910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_02910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _02911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_02911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _03911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _04911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _05810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
