Option Strict On
Option Explicit On



Partial Public Class Images
    
    ''' <summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    ''' </summary>
    Public Shared ReadOnly Property Tbsdp2pSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("Tbsdp2pSvg", resourceCulture),DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    ''' </summary>
    Public Shared ReadOnly Property TeamViewerSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("TeamViewerSvg", resourceCulture),DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Eltera128() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Eltera128", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Eltera16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Eltera16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Eltera32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Eltera32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Eltera48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Eltera48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Eltera64() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Eltera64", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    ''' </summary>
    Public Shared ReadOnly Property ElteraLogoSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("ElteraLogoSvg", resourceCulture),DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Test16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Test16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Test24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Test24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Test32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Test32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Test48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Test48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Theme16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Theme16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Theme24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Theme24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Theme32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Theme32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Theme48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Theme48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property ThemeDisable16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ThemeDisable16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property ThemeDisable24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ThemeDisable24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property ThemeDIsable32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ThemeDIsable32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property ThemeDisable48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ThemeDisable48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Toolbox16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Toolbox16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Toolbox24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Toolbox24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Toolbox32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Toolbox32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Toolbox48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Toolbox48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UICustomisation16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UICustomisation16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UICustomisation24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UICustomisation24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UICustomisation32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UICustomisation32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UICustomisation48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UICustomisation48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UICustomisationAdd16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UICustomisationAdd16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UICustomisationAdd24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UICustomisationAdd24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UICustomisationAdd32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UICustomisationAdd32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UICustomisationAdd48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UICustomisationAdd48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UICustomisationRemove16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UICustomisationRemove16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UICustomisationRemove24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UICustomisationRemove24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UICustomisationRemove32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UICustomisationRemove32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UICustomisationRemove48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UICustomisationRemove48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    ''' </summary>
    Public Shared ReadOnly Property UICustomisationSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("UICustomisationSvg", resourceCulture),DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Unapprove16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Unapprove16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Unapprove24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Unapprove24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Unapprove32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Unapprove32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Unapprove48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Unapprove48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    ''' </summary>
    Public Shared ReadOnly Property UnapproveSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("UnapproveSvg", resourceCulture),DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Uncomplete16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Uncomplete16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Uncomplete24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Uncomplete24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Uncomplete32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Uncomplete32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Uncomplete48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Uncomplete48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Undock16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Undock16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Undock24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Undock24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Undock32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Undock32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Undock48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Undock48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Unlock16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Unlock16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Unlock24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Unlock24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Unlock32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Unlock32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Unlock48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Unlock48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    ''' </summary>
    Public Shared ReadOnly Property UnlockSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("UnlockSvg", resourceCulture),DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property User16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("User16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property User24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("User24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property User32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("User32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property User48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("User48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserAdd16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserAdd16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserAdd24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserAdd24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserAdd32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserAdd32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserAdd48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserAdd48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserHardwareMonitor16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserHardwareMonitor16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserHardwareMonitor24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserHardwareMonitor24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserHardwareMonitor32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserHardwareMonitor32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserHardwareMonitor48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserHardwareMonitor48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    ''' </summary>
    Public Shared ReadOnly Property UserHardwareSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("UserHardwareSvg", resourceCulture),DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserList16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserList16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserList24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserList24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserLIst32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserLIst32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserList48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserList48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserMonitor16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserMonitor16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserMonitor24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserMonitor24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserMonitor32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserMonitor32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserMonitor48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserMonitor48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserRemove16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserRemove16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserRemove24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserRemove24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserRemove32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserRemove32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserRemove48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserRemove48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Users16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Users16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Users24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Users24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Users32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Users32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Users48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Users48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserSearch16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserSearch16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserSearch24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserSearch24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserSearch32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserSearch32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property UserSearch48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("UserSearch48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    ''' </summary>
    Public Shared ReadOnly Property UserSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("UserSvg", resourceCulture),DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    ''' </summary>
    Public Shared ReadOnly Property VendorServiceQualificationSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("VendorServiceQualificationSvg", resourceCulture),DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    ''' </summary>
    Public Shared ReadOnly Property VendorServiceSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("VendorServiceSvg", resourceCulture),DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property View16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("View16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property View24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("View24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property View32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("View32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property View48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("View48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type DevExpress.Utils.Svg.SvgImage.
    ''' </summary>
    Public Shared ReadOnly Property WarningSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("WarningSvg", resourceCulture),DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
    ''' </summary>
    Public Shared ReadOnly Property Weather() As System.Drawing.Icon
        Get
            Return CType(ResourceManager.GetObject("Weather", resourceCulture),System.Drawing.Icon)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Weather16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Weather16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Weather24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Weather24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Weather32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Weather32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Weather48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Weather48", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property World16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("World16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property World24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("World24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property World32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("World32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Zip16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Zip16", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Zip24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Zip24", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
    
    ''' <summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    ''' </summary>
    Public Shared ReadOnly Property Zip32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Zip32", resourceCulture),System.Drawing.Bitmap)
        End Get
    End Property
End Class
