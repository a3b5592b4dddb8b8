Option Strict On
Option Explicit On

Imports System


'''<summary>
'''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
'''</summary>
Partial Public Class Images
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupEdit48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupEdit48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupMonitor16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupMonitor16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupMonitor24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupMonitor24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupMonitor32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupMonitor32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupMonitor48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupMonitor48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupRemove16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupRemove16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupRemove24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupRemove24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupRemove32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupRemove32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupRemove48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupRemove48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupSearch16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupSearch16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupSearch24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupSearch24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupSearch32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupSearch32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupSearch48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupSearch48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property DealerGroupSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerGroupSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerMonitor16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerMonitor16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerMonitor24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerMonitor24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerMonitor32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerMonitor32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerMonitor48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerMonitor48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property DealerPaymentSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerPaymentSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property DealerRCTISvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerRCTISvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerRemove16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerRemove16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerRemove24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerRemove24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerRemove32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerRemove32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerRemove48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerRemove48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerSearch16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerSearch16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerSearch24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerSearch24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerSearch32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerSearch32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerSearch48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerSearch48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerSupervise16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerSupervise16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerSupervise24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerSupervise24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerSupervise32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerSupervise32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DealerSupervise48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerSupervise48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property DealerSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Delete16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Delete16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Delete24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Delete24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Delete32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Delete32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Delete48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Delete48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Design16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Design16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Design24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Design24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Design32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Design32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Design48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Design48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property DesignSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("DesignSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property DiagnoseSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("DiagnoseSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Display16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Display16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Display24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Display24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Display32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Display32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Display48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Display48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DisplayConfigure16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DisplayConfigure16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DisplayConfigure24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DisplayConfigure24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DisplayConfigure32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DisplayConfigure32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property DisplayConfigure48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DisplayConfigure48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Dock16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Dock16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Dock24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Dock24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Dock32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Dock32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Dock48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Dock48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property DocumentCSVSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("DocumentCSVSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property DocumentHTMSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("DocumentHTMSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property DocumentPDFSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("DocumentPDFSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property DocumentTXTSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("DocumentTXTSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property DocumentXLSSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("DocumentXLSSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property DocumentXLSXSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("DocumentXLSXSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Edit16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Edit16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Edit24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Edit24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Edit32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Edit32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Edit48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Edit48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property EditSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("EditSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Email16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Email16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Email24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Email24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Email32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Email32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Email48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Email48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Enlarge16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Enlarge16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Enlarge24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Enlarge24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Enlarge32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Enlarge32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Enlarge48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Enlarge48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property EntitySvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("EntitySvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Esport24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Esport24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Exit16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Exit16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Exit24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Exit24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Exit32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Exit32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Exit48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Exit48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo DevExpress.Utils.Svg.SvgImage.
    '''</summary>
    Public Shared ReadOnly Property ExitSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("ExitSvg", resourceCulture)
            Return CType(obj,DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
    '''</summary>
    Public Shared ReadOnly Property eXpandBMS_Beta() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandBMS_Beta", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
    '''</summary>
    Public Shared ReadOnly Property eXpandBMS_Demo() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandBMS_Demo", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandBMSDemo16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandBMSDemo16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandBMSDemo24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandBMSDemo24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandBMSDemo32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandBMSDemo32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandBMSDemo48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandBMSDemo48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
    '''</summary>
    Public Shared ReadOnly Property eXpandIcon() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIcon", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandIcon161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIcon161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandIcon321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIcon321", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandIcon481() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIcon481", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
    '''</summary>
    Public Shared ReadOnly Property eXpandIconBug() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIconBug", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandIconBug1281() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIconBug1281", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandIconBug161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIconBug161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandIconBug321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIconBug321", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandIconBug481() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIconBug481", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
    '''</summary>
    Public Shared ReadOnly Property eXpandIconRC() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIconRC", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandIconRC1281() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIconRC1281", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandIconRC161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIconRC161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandIconRC321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIconRC321", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property eXpandIconRC481() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eXpandIconRC481", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Export16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Export16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Export24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Export24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Export32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Export32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Export48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Export48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportCsv16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportCsv16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportCsv24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportCsv24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportCsv32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportCsv32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportCsv48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportCsv48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportHtml16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportHtml16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportHtml24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportHtml24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportHtml32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportHtml32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportHtml48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportHtml48", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportTxt16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportTxt16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportTxt24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportTxt24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ExportTxt32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ExportTxt32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
End Class
