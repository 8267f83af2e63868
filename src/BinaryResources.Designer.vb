Partial Friend Module BinaryResources

    Private _resourceCulture As Global.System.Globalization.CultureInfo

    Private _resourceManager As Global.System.Resources.ResourceManager

    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If _resourceManager Is Nothing Then
                _resourceManager = New Global.System.Resources.ResourceManager("App.Resources.BinaryResources", GetType(BinaryResources).Assembly)
            End If
            Return _resourceManager
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1719() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(6848), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1764() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(6867), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1765() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(6886), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1768() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(6905), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1769() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(6924), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1782() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(6943), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1783() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(6962), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1784() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(6981), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1786() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7000), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1787() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7019), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1788() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7038), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1789() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7057), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1823() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7076), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1824() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7095), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1824T39A() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7114), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1825() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7141), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1826() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7160), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1827() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7179), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1828() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7198), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1829() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7217), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF18313() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7236), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF18323() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7257), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF18324() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7278), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF18325() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7299), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF18344() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7320), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF18345() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7341), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1847() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7362), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF18855() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7381), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF18875() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7402), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1902() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7423), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1903() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7442), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1904() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7461), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1906() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7480), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1907() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7499), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1933() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7518), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1934() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7537), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1936() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7556), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1937() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7575), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1938() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7594), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1939() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7613), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1946() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7632), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF1947() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7651), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF707() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7670), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF720() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7687), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF721() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7704), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF722() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7721), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF722A() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7738), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF723() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7757), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF723A() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7774), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF724() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7793), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF726() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7810), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob16LF727() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7827), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18C242() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7844), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18C252() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7859), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18C442() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7874), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18C452() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7889), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18C601() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7904), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18C658() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7919), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18C801() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7934), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18C858() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7949), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F1220() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7964), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F1230() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7981), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F1320() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(7998), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F1330() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8015), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F13K22() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8032), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F13K50() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8051), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F14K22() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8070), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F14K22LIN() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8089), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F14K50() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8114), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F2220() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8133), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F2221() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8150), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F2320() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8167), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F2321() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8184), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F2331() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8201), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F23K20() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8218), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F23K22() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8237), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F2410() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8256), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F242() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8273), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F2420() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8288), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F2423() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8305), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F2431() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8322), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Blob18F2439() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceStringDecoder.ReadEncodedString(8339), _resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property
End Module
