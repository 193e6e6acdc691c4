Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _479002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_479002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _479003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_479003", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _479004() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_479004", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _479005() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_479005", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _47901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_47901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _479010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_479010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _479011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_479011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _479012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_479012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _479013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_479013", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _479014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_479014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _479015() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_479015", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _47910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_47910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _47911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_47911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _487000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_487000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _487001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_487001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _487010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_487010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _487011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_487011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _48911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_48911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _492000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_492000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _492001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_492001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _492010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_492010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _492011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_492011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930013", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930015() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930015", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930016() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930016", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493003", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493004() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493004", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493005() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493005", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493006() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493006", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493007() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493007", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493008() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493008", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493009() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493009", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930112() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930112", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930113() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930113", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930114() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930114", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930115() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930115", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4930116() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4930116", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493013", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493015() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493015", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493016() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493016", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493017() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493017", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493018() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493018", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _493019() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_493019", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _49311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_49311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ability() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ability", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alert() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alert", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artist() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artist", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property beauty() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("beauty", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property beauty_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("beauty_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property beauty_hyper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("beauty_hyper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
