Option Strict On
Option Explicit On

Imports System

Partial Friend Module BinaryResources

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2450() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8356), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2455() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8373), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2458() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8390), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F248() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8407), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2480() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8422), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F24J10() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8439), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F24J11() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8458), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F24J50() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8477), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F24K20() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8496), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F24K22() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8515), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F24K40() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8534), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F24K50() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8553), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2510() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8572), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2515() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8589), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F252() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8606), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2520() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8621), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2523() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8638), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2525() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8655), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2539() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8672), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2550() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8689), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2553() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8706), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F258() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8723), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2580() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8738), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2585() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8755), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F25J10() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8772), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F25J11() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8791), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F25J50() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8810), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F25K20() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8829), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F25K22() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8848), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F25K40() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8867), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F25K50() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8886), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F25K80() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8905), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2610() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8924), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2620() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8941), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2680() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8958), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2682() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8975), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F2685() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8992), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F26J11() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9009), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F26J13() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9028), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F26J50() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9047), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F26J53() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9066), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F26K20() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9085), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F26K22() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9104), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F26K80() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9123), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F27J13() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9142), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F27J53() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9161), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4220() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9180), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4221() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9197), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4320() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9214), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4321() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9231), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4331() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9248), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F43K20() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9265), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F43K22() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9284), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4410() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9303), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F442() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9320), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4420() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9335), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4423() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9352), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4431() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9369), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4439() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9386), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4450() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9403), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4455() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9420), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4458() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9437), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F448() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9454), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4480() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9469), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F44J10() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9486), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F44J11() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9505), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F44J50() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9524), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F44K20() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9543), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F44K22() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9562), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4510() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9581), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4515() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9598), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F452() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9615), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4520() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9630), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4523() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9647), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4525() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9664), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4539() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9681), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4550() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9698), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4553() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9715), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F458() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9732), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4580() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9747), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F4585() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9764), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Byte[].
    '''</summary>
    Friend ReadOnly Property Blob18F45J10() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(9781), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

End Module
