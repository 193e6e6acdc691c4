Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20127() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20127", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2013", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2014", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2015() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2015", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2016() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2016", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2017() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2017", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2018() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2018", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2019() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2019", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2020", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2030() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2030", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2040() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2040", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2050() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2050", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2060() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2060", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2070() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2070", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2080() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2080", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2090() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2090", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2120", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2130", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2140() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2140", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2150", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2160() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2160", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2170() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2170", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2180() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2180", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2190() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2190", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2220() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2220", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2230() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2230", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2240() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2240", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2250", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2260() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2260", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2270() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2270", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2280() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2280", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2290() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2290", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2320() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2320", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2330() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2330", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2340() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2340", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2350() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2350", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2360() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2360", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2370() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2370", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2380() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2380", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2390() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2390", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2420() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2420", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2430() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2430", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2440() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2440", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2450() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2450", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2460() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2460", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2470() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2470", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2480() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2480", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2490() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2490", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2520() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2520", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2530() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2530", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2540() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2540", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2550() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2550", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2560() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2560", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2570() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2570", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2580() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2580", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2590() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2590", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2620() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2620", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2630() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2630", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2640() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2640", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2650() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2650", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2660() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2660", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2670() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2670", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2680() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2680", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2690() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2690", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2720() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2720", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2730() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2730", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2740() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2740", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2750() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2750", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2760() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2760", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2770() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2770", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2780() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2780", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2790() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2790", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2820() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2820", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2830() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2830", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2840() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2840", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2850() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2850", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2860() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2860", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2870() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2870", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2880() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2880", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2890() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2890", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2920() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2920", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2930() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2930", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2940() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2940", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2950() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2950", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2960() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2960", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2970() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2970", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2980() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2980", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2990() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2990", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box3000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box3010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box3020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3020", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box3030() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3030", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box3040() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3040", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box3050() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3050", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box3060() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3060", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box3070() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3070", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box3080() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3080", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
