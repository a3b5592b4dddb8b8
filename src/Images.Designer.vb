Option Strict On
Option Explicit On

Partial Public Class Images

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property BMS_Icon_32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("BMS_Icon_32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property BMSFormBackground() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("BMSFormBackground", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property BMSIcon() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("BMSIcon", resourceCulture)
            Return CType(obj, DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property BMSSplash1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("BMSSplash1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property BMSTextSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("BMSTextSvg", resourceCulture)
            Return CType(obj, DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Calendar16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Calendar16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Calendar24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Calendar24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Calendar32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Calendar32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Calendar48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Calendar48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property CalendarSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("CalendarSvg", resourceCulture)
            Return CType(obj, DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Cancel16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Cancel16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Cancel24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Cancel24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Cancel32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Cancel32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Cancel48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Cancel48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property CancelSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("CancelSvg", resourceCulture)
            Return CType(obj, DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ChatGroup16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ChatGroup16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ChatGroup24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ChatGroup24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ChatGroup32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ChatGroup32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ChatUser16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ChatUser16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ChatUser24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ChatUser24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ChatUser32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ChatUser32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property CheckAllSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("CheckAllSvg", resourceCulture)
            Return CType(obj, DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property ChevronDivider() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("ChevronDivider", resourceCulture)
            Return CType(obj, DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property ChevronRight() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("ChevronRight", resourceCulture)
            Return CType(obj, DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Clean16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Clean16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Clean24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Clean24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Clean32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Clean32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Clean48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Clean48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Client16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Client16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Client24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Client24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Client32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Client32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Client48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Client48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientAdd16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientAdd16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientAdd24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientAdd24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientAdd32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientAdd32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientAdd48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientAdd48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientEdit16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientEdit16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientEdit24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientEdit24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientEdit32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientEdit32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientEdit48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientEdit48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientImport16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientImport16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientImport24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientImport24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientImport32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientImport32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientImport48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientImport48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientMonitor16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientMonitor16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientMonitor24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientMonitor24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientMonitor32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientMonitor32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientMonitor48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientMonitor48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientRemove16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientRemove16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientRemove24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientRemove24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientRemove32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientRemove32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientRemove48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientRemove48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientSearch16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientSearch16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientSearch24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientSearch24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientSearch32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientSearch32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ClientSearch48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ClientSearch48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Close16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Close16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Close24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Close24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Close32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Close32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Close48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Close48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property CloseSave16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("CloseSave16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property CloseSave24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("CloseSave24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property CloseSave32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("CloseSave32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property CloseSave48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("CloseSave48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property ColumnAutoWidthClearSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("ColumnAutoWidthClearSvg", resourceCulture)
            Return CType(obj, DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property ColumnAutoWidthSetSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("ColumnAutoWidthSetSvg", resourceCulture)
            Return CType(obj, DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Comment16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Comment16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Comment24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Comment24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Comment32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Comment32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Comment48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Comment48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Compress16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Compress16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Compress24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Compress24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Compress32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Compress32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Compress48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Compress48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Configure16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Configure16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Configure24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Configure24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Configure32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Configure32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Configure48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Configure48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
    '''</summary>
    Public Shared ReadOnly Property Contact() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Contact", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Contact16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Contact16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Contact24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Contact24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Contact32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Contact32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Contact48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Contact48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ContactAdd16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ContactAdd16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ContactAdd24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ContactAdd24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ContactAdd32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ContactAdd32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ContactAdd48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ContactAdd48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ContactRemove16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ContactRemove16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ContactRemove24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ContactRemove24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ContactRemove32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ContactRemove32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ContactRemove48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ContactRemove48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Copy16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Copy16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Copy24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Copy24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Copy32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Copy32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Copy48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Copy48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property CopySvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("CopySvg", resourceCulture)
            Return CType(obj, DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Dealer16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Dealer16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Dealer24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Dealer24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Dealer32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Dealer32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Dealer48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Dealer48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerAdd16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerAdd16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerAdd24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerAdd24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerAdd32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerAdd32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerAdd48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerAdd48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerEdit16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerEdit16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerEdit24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerEdit24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerEdit32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerEdit32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerEdit48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerEdit48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroup16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroup16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroup24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroup24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroup32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroup32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroup48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroup48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupAdd16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupAdd16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupAdd24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupAdd24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupAdd32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupAdd32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupAdd48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupAdd48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupEdit16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupEdit16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupEdit24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupEdit24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupEdit32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupEdit32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

End Class
