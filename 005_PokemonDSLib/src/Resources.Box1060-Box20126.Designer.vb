Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1060() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1060", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1070() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1070", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1080() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1080", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1090() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1090", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1130", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1140() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1140", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1160() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1160", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1170() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1170", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1180() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1180", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1190() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1190", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1220() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1220", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1230() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1230", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1240() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1240", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1250", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1260() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1260", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1270() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1270", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1280() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1280", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1290() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1290", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1320() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1320", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1330() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1330", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1340() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1340", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1350() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1350", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1360() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1360", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1370() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1370", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1380() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1380", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1390() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1390", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1420() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1420", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1430() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1430", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1440() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1440", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1450() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1450", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1460() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1460", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1470() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1470", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1480() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1480", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1490() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1490", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1500", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1520() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1520", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1530() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1530", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1540() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1540", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1550() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1550", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1560() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1560", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1570() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1570", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1580() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1580", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1590() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1590", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1620() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1620", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1630() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1630", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1640() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1640", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1650() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1650", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1660() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1660", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1670() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1670", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1680() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1680", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1690() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1690", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1720() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1720", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1730() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1730", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1740() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1740", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1750() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1750", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1760() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1760", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1770() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1770", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1780() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1780", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1790() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1790", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1800", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1810", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1820() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1820", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1830() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1830", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1840() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1840", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1850() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1850", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1860() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1860", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1870() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1870", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1880() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1880", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1890() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1890", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1920() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1920", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1930() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1930", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1940() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1940", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1950() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1950", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1960() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1960", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1970() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1970", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1980() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1980", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box1990() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box1990", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20112() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20112", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20113() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20113", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20114() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20114", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20115() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20115", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20116() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20116", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20117() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20117", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20118() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20118", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20119() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20119", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box2012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box2012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20121", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20122() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20122", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20123() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20123", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20124() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20124", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20125() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20125", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Box20126() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Box20126", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
