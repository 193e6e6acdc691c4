Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4170() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4170", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4180() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4180", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4190() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4190", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4220() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4220", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4221", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4230() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4230", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4231() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4231", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4240() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4240", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4250", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4260() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4260", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4270() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4270", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4280() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4280", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4290() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4290", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4320() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4320", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4330() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4330", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4340() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4340", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4350() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4350", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4360() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4360", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4370() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4370", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4380() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4380", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4390() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4390", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4420() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4420", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4430() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4430", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4440() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4440", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4450() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4450", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4460() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4460", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4470() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4470", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4480() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4480", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4490() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4490", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4520() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4520", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4530() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4530", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4540() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4540", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4550() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4550", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4560() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4560", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4570() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4570", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4580() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4580", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4590() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4590", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4620() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4620", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4630() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4630", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4640() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4640", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4650() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4650", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4660() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4660", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4670() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4670", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4680() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4680", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4690() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4690", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4720() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4720", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4730() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4730", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4740() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4740", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4750() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4750", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4760() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4760", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4770() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4770", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4780() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4780", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4790() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4790", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4791() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4791", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4792() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4792", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4793() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4793", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4794() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4794", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4795() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4795", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4820() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4820", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4830() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4830", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4840() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4840", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4850() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4850", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4860() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4860", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4870() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4870", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4871() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4871", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4880() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4880", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4890() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4890", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4920() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4920", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4921() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4921", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box4930() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box4930", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BoxEgg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BoxEgg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BoxManaphyEgg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BoxManaphyEgg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property careless() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("careless", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property carnival() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("carnival", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property champion() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("champion", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Circle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Circle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Circle0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Circle0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Circle1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Circle1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property classic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("classic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cool() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cool", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cool_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cool_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cool_hyper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cool_hyper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cool_hyper_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cool_hyper_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cool_master() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cool_master", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cool_master_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cool_master_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cool_super() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cool_super", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cool_super_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cool_super_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property coolR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("coolR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property country() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("country", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cute() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cute", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cute_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cute_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cute_hyper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cute_hyper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cute_hyper_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cute_hyper_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cute_master() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cute_master", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cute_master_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cute_master_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cute_super() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cute_super", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cute_super_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cute_super_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cuteR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cuteR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Diamond() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Diamond", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
