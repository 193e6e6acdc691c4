Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010026() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010026", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010027() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010027", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201003", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201004() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201004", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201005() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201005", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201006() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201006", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201007() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201007", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201008() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201008", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201009() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201009", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010112() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010112", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010113() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010113", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010114() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010114", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010115() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010115", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010116() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010116", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010117() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010117", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010118() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010118", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010119() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010119", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010121", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010122() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010122", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010123() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010123", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010124() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010124", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010125() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010125", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010126() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010126", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2010127() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2010127", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201013", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201015() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201015", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201016() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201016", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201017() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201017", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201018() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201018", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _201019() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_201019", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _20911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _21911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_21911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _22000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_22000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _22001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_22001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _22010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_22010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _22011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_22011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _22100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_22100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
