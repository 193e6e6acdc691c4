Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _30911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_30911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _31911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_31911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _32911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_32911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _33900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
