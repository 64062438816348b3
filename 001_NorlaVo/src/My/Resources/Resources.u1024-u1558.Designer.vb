Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property u1024() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("214", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u10279() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("245", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u10287() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("256", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1038() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("257", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u105() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("258", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u10513() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("259", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u10673() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("260", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1070() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("261", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u109() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("262", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u110() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("263", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1113() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("264", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1146() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("265", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1153() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("266", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1154() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("267", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1157() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("268", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1159() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("269", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1179() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("270", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1191() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("271", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1199() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("272", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1243() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("273", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u126() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("274", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1279() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("275", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1280() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("276", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1281() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("277", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1284() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("278", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1286() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("279", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1289() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("280", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1292() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("281", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1293() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("282", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1296() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("283", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1301() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("284", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1305() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("285", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1312() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("286", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1317() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("287", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1328() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("288", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1329() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("289", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1332() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("290", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1338() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("291", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1340() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("292", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1343() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("293", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1345() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("294", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1361() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("295", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1397() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("296", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1398() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("297", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1421() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("298", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1428() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("299", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1430() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("300", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1431() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("301", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1460() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("302", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1464() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("303", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1488() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("304", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1503() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("305", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1510() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("306", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1515() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("307", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1516() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("308", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1527() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("309", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1535() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("310", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1540() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("311", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1543() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("312", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1544() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("313", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1548() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("314", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1551() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("315", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property u1558() As System.Drawing.Bitmap
            Get
                Dim objectValue As Object = ResourceManager.GetObject("316", resourceCulture)
                Return CType(objectValue, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
