Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _11711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
