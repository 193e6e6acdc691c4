Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3090() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3090", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3130", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3140() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3140", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3160() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3160", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3170() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3170", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3180() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3180", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3190() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3190", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3220() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3220", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3230() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3230", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3240() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3240", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3250", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3260() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3260", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3270() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3270", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3280() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3280", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3290() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3290", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3320() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3320", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3330() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3330", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3340() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3340", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3350() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3350", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3360() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3360", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3370() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3370", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3380() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3380", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3390() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3390", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3420() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3420", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3430() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3430", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3440() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3440", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3450() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3450", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3460() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3460", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3470() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3470", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3480() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3480", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3490() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3490", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3520() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3520", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3530() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3530", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3540() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3540", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3550() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3550", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3560() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3560", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3570() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3570", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3580() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3580", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3590() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3590", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3620() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3620", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3630() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3630", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3640() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3640", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3650() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3650", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3660() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3660", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3670() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3670", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3680() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3680", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3690() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3690", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3720() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3720", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3730() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3730", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3740() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3740", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3750() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3750", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3760() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3760", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3770() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3770", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3780() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3780", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3790() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3790", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3820() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3820", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3830() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3830", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3840() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3840", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3850() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3850", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3860() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3860", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3861() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3861", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3862() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3862", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3863() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3863", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3870() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3870", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3880() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3880", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3890() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3890", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3920() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3920", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3930() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3930", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3940() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3940", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3950() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3950", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3960() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3960", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3970() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3970", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3980() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3980", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box3990() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box3990", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4020", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4030() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4030", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4040() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4040", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4050() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4050", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4060() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4060", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4070() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4070", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4080() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4080", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4090() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4090", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4121", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4122() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4122", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4130", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4131() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4131", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4132() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4132", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4140() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4140", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Box4160() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4160", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
