Option Strict On
Option Explicit On

Imports System


'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
Partial Public Class Images
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportTxt48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportTxt48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportXls16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportXls16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportXls24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportXls24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportXls32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportXls32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportXls48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportXls48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Favorite16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Favorite16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Favorite24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Favorite24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Favorite32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Favorite32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Favorite48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Favorite48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FavoriteAdd16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FavoriteAdd16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FavoriteAdd24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FavoriteAdd24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FavoriteAdd32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FavoriteAdd32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FavoriteAdd48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FavoriteAdd48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property FavoriteAddSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("FavoriteAddSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property FavoriteSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("FavoriteSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Fee16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Fee16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Fee24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Fee24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Fee32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Fee32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Fee48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Fee48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FileAdd16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FileAdd16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FileAdd24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FileAdd24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FileAdd32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FileAdd32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FileAdd48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FileAdd48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FileRemove16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FileRemove16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FileRemove24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FileRemove24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FileRemove32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FileRemove32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FileRemove48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FileRemove48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FontSize16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FontSize16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FontSize24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FontSize24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FontSize32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FontSize32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property FontSize48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FontSize48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
    '''</summary>
    Public Shared ReadOnly Property Gear() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Gear", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Gear16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Gear16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Gear24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Gear24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Gear32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Gear32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Gear48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Gear48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property HealthSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("HealthSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Help16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Help16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Help24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Help24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Help32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Help32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Help48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Help48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Import16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Import16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Import24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Import24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Import32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Import32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Import48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Import48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Important16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Important16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Important24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Important24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Important32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Important32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Important48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Important48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Info16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Info16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Info24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Info24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Info32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Info32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Info48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Info48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property InfoSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("InfoSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property InterestLevelSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("InterestLevelSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
    '''</summary>
    Public Shared ReadOnly Property Inventory() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Inventory", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Inventory16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Inventory16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Inventory24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Inventory24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Inventory32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Inventory32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Inventory48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Inventory48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property InventoryAdd16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("InventoryAdd16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property InventoryAdd24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("InventoryAdd24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property InventoryAdd32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("InventoryAdd32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property InventoryAdd48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("InventoryAdd48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property InventoryRemove16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("InventoryRemove16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property InventoryRemove24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("InventoryRemove24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property InventoryRemove32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("InventoryRemove32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property InventoryRemove48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("InventoryRemove48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property JobSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("JobSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Lock16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Lock16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Lock24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Lock24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Lock32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Lock32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Lock48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Lock48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property LockSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("LockSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Logout16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Logout16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Logout24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Logout24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Logout32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Logout32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Logout48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Logout48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property LogoutSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("LogoutSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Map16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Map16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Map24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Map24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Map32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Map32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Map48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Map48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Marker16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Marker16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Marker24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Marker24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Marker32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Marker32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Marker48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Marker48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property MarkerSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("MarkerSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Material16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Material16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Material24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Material24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Material32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Material32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Material48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Material48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MaterialAdd16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MaterialAdd16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MaterialAdd24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MaterialAdd24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MaterialAdd32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MaterialAdd32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MaterialAdd48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MaterialAdd48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MaterialEdit16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MaterialEdit16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MaterialEdit24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MaterialEdit24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MaterialEdit32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MaterialEdit32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MaterialEdit48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MaterialEdit48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MaterialRemove16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MaterialRemove16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MaterialRemove24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MaterialRemove24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MaterialRemove32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MaterialRemove32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MaterialRemove48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MaterialRemove48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property MaterialSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("MaterialSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Menu16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Menu16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Menu24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Menu24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Menu32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Menu32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Menu48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Menu48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property MenuSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("MenuSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Mobile16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Mobile16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Mobile24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Mobile24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Mobile32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Mobile32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Mobile48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Mobile48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileAdd16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileAdd16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileAdd24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileAdd24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileAdd32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileAdd32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileAdd48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileAdd48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileMonitor16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileMonitor16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileMonitor24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileMonitor24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
End Class
