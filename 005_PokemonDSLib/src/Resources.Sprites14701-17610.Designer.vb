Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property _14701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _14710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _14711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _14800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _14801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _14810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _14811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _14900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _14901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _14910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _14911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
    End Module
End Namespace
