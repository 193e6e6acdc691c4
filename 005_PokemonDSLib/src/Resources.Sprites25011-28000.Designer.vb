Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property _25011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_25911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_26911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27010", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27011", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27301", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27310", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27400", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27410", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27411", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27700", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27701", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27710", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27711", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27900", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27910", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_27911", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _28000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_28000", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
