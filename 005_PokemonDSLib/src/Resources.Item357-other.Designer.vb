Namespace My.Resources

    Friend Module Resources

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item357() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item357", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item358() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item358", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item359() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item359", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item360() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item360", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item361() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item361", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item362() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item362", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item363() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item363", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item364() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item364", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item365() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item365", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item366() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item366", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item367() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item367", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item368() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item368", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item369() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item369", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item370() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item370", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item371() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item371", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item372() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item372", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item373() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item373", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item374() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item374", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item375() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item375", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item376() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item376", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item377() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item377", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item378() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item378", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item379() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item379", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item380() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item380", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item381() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item381", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item382() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item382", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item383() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item383", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item384() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item384", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item385() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item385", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item386() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item386", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item387() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item387", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item388() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item388", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item389() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item389", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item390() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item390", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item391() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item391", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item392() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item392", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item393() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item393", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item394() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item394", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item395() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item395", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item396() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item396", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item397() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item397", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item398() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item398", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item399() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item399", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item403() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item403", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item404() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item404", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item405() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item405", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item406() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item406", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item407() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item407", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item408() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item408", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item409() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item409", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item412() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item412", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item413() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item413", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item414() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item414", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item415() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item415", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item416() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item416", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item417() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item417", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item418() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item418", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item419() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item419", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item420() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item420", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item421() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item421", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item422() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item422", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item423() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item423", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item424() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item424", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item425() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item425", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item426() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item426", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item427() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item427", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item428() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item428", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item429() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item429", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item430() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item430", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item431() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item431", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item432() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item432", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item433() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item433", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item434() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item434", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item435() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item435", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item436() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item436", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item437() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item437", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item438() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item438", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item439() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item439", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item440() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item440", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item441() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item441", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item442() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item442", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item443() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item443", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item444() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item444", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item445() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item445", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item446() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item446", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item447() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item447", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item448() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item448", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item449() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item449", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item450() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item450", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item453() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item453", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item454() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item454", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item455() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item455", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item456() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item456", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item457() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item457", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item458() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item458", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item459() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item459", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item460() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item460", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item461() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item461", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item462() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item462", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item463() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item463", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item464() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item464", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item465() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item465", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item466() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item466", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Item467() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Item467", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property land() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("land", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property legend() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("legend", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ManaphyEgg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ManaphyEgg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property marine() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("marine", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property multi_ability() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("multi_ability", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property national() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("national", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property other() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("other", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
