Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _422010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_422010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _422011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_422011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _423000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_423000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _423001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_423001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _423010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_423010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _423011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_423011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _42911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _43911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_43911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _44000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _44911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_44911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _45000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_45000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
