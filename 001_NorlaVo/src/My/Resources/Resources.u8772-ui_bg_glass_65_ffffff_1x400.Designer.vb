Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8772() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8772", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u88() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u88", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u883() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u883", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8890() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8890", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8899() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8899", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8902() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8902", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8903() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8903", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8904() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8904", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8905() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8905", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8906() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8906", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8915() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8915", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8916() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8916", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8917() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8917", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8918() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8918", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8919() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8919", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u893() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u893", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u895() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u895", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u896() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u896", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8964() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8964", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8967() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8967", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8970() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8970", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8977() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8977", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u898() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u898", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8980() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8980", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8982() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8982", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8986() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8986", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u899() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u899", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8991() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8991", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8994() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8994", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u8998() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u8998", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u901", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9022", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9032() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9032", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u905() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u905", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9057() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9057", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u906() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u906", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u92() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u92", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9302() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9302", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9305() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9305", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9308() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9308", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9314() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9314", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9317() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9317", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9567() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9567", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u96", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9646() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9646", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9647() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9647", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9648() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9648", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9659() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9659", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9781() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9781", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9786() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9786", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9790() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9790", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u9802() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u9802", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u993() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u993", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u997() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u997", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property u999() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u999", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ui_bg_flat_0_aaaaaa_40x100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ui_bg_flat_0_aaaaaa_40x100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ui_bg_glass_55_fbf9ee_1x400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ui_bg_glass_55_fbf9ee_1x400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ui_bg_glass_65_ffffff_1x400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ui_bg_glass_65_ffffff_1x400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
