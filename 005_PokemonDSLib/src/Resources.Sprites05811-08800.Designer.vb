Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _05811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _05900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _05901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _05910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _05911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _06911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _07911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Returns the bitmap.
        '</summary>
        Friend ReadOnly Property _08800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
    End Module
End Namespace
