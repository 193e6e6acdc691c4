Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _33901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _33910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _33911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_33911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _34911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_34911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35811", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _35911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_35911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36601", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36611", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36801", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_36810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
