Partial Public Class Images

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileMonitor32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileMonitor32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileMonitor48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileMonitor48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileRemove16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileRemove16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileRemove24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileRemove24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileRemove32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileRemove32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileRemove48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileRemove48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileSearch16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileSearch16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileSearch24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileSearch24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileSearch32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileSearch32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property MobileSearch48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileSearch48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property MobileSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("MobileSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property MonitorSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("MonitorSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property MultiplierSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("MultiplierSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property NBNLogoSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("NBNLogoSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property NBNSmallFullLogoSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("NBNSmallFullLogoSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property NBNTextLogoSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("NBNTextLogoSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Note16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Note16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Note24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Note24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Note32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Note32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Note48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Note48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteAdd16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteAdd16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteAdd24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteAdd24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteAdd32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteAdd32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteAdd48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteAdd48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteEdit16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteEdit16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteEdit24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteEdit24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteEdit32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteEdit32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteEdit48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteEdit48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteMonitor16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteMonitor16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteMonitor24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteMonitor24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteMonitor32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteMonitor32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteMonitor48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteMonitor48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteRemove16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteRemove16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteRemove24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteRemove24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteRemove32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteRemove32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoteRemove48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteRemove48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property NoteSendSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteSendSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property NoteSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("NoteSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property OkAll16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("OkAll16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property OkAll24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("OkAll24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property OkAll32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("OkAll32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property OkAll48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("OkAll48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property OkSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("OkSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property OverlayCircleSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("OverlayCircleSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property PartnerHubSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("PartnerHubSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property PasswordReset16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PasswordReset16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property PasswordReset24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PasswordReset24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property PasswordReset32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PasswordReset32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property PasswordReset48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PasswordReset48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property PasswordResetSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("PasswordResetSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property PasswordShow16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PasswordShow16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property PasswordShow24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PasswordShow24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property PasswordShow32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PasswordShow32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property PasswordShow48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PasswordShow48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property PasswordShowSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("PasswordShowSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property PasswordSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("PasswordSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Payment16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Payment16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Payment24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Payment24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Payment32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Payment32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Payment48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Payment48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Pin16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Pin16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Pin24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Pin24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Pin32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Pin32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Pin48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Pin48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
    '''</summary>
    Public Shared ReadOnly Property Profile() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Profile", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Profile16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Profile16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Profile24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Profile24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Profile32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Profile32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Profile48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Profile48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Project16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Project16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Project24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Project24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Project32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Project32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Project48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Project48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectAdd16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectAdd16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectAdd24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectAdd24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectAdd32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectAdd32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectAdd48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectAdd48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectMonitor16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectMonitor16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectMonitor24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectMonitor24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectMonitor32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectMonitor32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectMonitor48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectMonitor48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectRemove16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectRemove16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectRemove24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectRemove24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectRemove32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectRemove32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectRemove48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectRemove48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectSearch16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectSearch16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectSearch24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectSearch24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectSearch32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectSearch32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProjectSearch48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectSearch48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property ProjectSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("ProjectSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property QuoteTool16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("QuoteTool16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property QuoteTool24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("QuoteTool24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property QuoteTool32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("QuoteTool32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property QuoteTool48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("QuoteTool48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property ReferencesSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("ReferencesSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property RefreshSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("RefreshSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property ReminderSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("ReminderSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Remove16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Remove16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Remove24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Remove24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Remove32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Remove32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Remove48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Remove48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property RemoveSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("RemoveSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property ReplySvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("ReplySvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Report16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Report16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Report24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Report24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Report32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Report32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Report48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Report48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ReportAdd16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ReportAdd16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ReportAdd24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ReportAdd24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ReportAdd32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ReportAdd32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ReportAdd48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ReportAdd48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ReportRemove16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ReportRemove16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ReportRemove24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ReportRemove24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ReportRemove32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ReportRemove32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ReportRemove48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ReportRemove48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Reports16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Reports16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Reports24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Reports24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

End Class
