Partial Public Class Images

    Public Shared ReadOnly Property Reports32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Reports32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Reports48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Reports48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ReportsSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("ReportsSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property RouteAssociated16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("RouteAssociated16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property RouteAssociated24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("RouteAssociated24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property RouteAssociated32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("RouteAssociated32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property RouteAssociated48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("RouteAssociated48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property RouteDealer16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("RouteDealer16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property RouteDealer24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("RouteDealer24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property RouteDealer32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("RouteDealer32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property RouteDealer48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("RouteDealer48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SaleChartSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SaleChartSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property SaleDealerAssignmentStatusAuthSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SaleDealerAssignmentStatusAuthSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property SaleDealerAssignmentStatusPriSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SaleDealerAssignmentStatusPriSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property SaleDealerAssignmentStatusRefSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SaleDealerAssignmentStatusRefSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property SaleDealerAssignmentStatusSconSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SaleDealerAssignmentStatusSconSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property SaleDealerAssignmentStatusSdelSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SaleDealerAssignmentStatusSdelSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property SaleOpportunitySvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SaleOpportunitySvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property SaleSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SaleSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property SaveCloseSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SaveCloseSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property SaveSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SaveSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property Search16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Search16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Search24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Search24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Search32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Search32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Search48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Search48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SearchFile16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SearchFile16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SearchFile24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SearchFile24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SearchFile32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SearchFile32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SearchSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SearchSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property Security16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Security16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Security24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Security24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Security32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Security32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Select16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Select16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Select24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Select24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Select32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Select32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Select48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Select48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Service() As System.Drawing.Icon
        Get
            Return CType(ResourceManager.GetObject("Service", resourceCulture), System.Drawing.Icon)
        End Get
    End Property

    Public Shared ReadOnly Property Service16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Service16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Service24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Service24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Service32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Service32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Service48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Service48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ServiceAdd16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ServiceAdd16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ServiceAdd24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ServiceAdd24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ServiceAdd32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ServiceAdd32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ServiceAdd48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ServiceAdd48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ServiceRemove16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ServiceRemove16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ServiceRemove24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ServiceRemove24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ServiceRemove32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ServiceRemove32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ServiceRemove48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ServiceRemove48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Settings16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Settings16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Settings24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Settings24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Settings32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Settings32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Settings48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Settings48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SettingsSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SettingsSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property Statistics16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Statistics16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Statistics24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Statistics24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Statistics32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Statistics32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Statistics48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Statistics48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Status16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Status16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Status24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Status24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Status32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Status32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Status48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Status48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Stop16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Stop16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Stop24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Stop24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Stop32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Stop32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Stop48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Stop48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Supervisor16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Supervisor16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Supervisor24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Supervisor24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Supervisor32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Supervisor32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Supplier16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Supplier16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Supplier24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Supplier24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Supplier32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Supplier32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Supplier48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Supplier48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierAdd16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierAdd16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierAdd24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierAdd24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierAdd32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierAdd32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierAdd48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierAdd48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierMonitor16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierMonitor16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierMonitor24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierMonitor24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierMonitor32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierMonitor32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierMonitor48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierMonitor48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierRemove16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierRemove16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierRemove24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierRemove24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierRemove32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierRemove32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierRemove48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierRemove48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierSearch16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierSearch16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierSearch24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierSearch24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierSearch32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierSearch32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierSearch48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("SupplierSearch48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property SupplierSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SupplierSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property SupportTicketSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("SupportTicketSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property Task16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Task16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Task24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Task24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Task32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Task32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Task48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("Task48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskAdd16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskAdd16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskAdd24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskAdd24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskAdd32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskAdd32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskAdd48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskAdd48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskEdit16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskEdit16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskEdit24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskEdit24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskEdit32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskEdit32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskEdit48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskEdit48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskMonitor16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskMonitor16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskMonitor24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskMonitor24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskMonitor32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskMonitor32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskMonitor48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskMonitor48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskRemove16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskRemove16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskRemove24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskRemove24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskRemove32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskRemove32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskRemove48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskRemove48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskSearch16() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskSearch16", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskSearch24() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskSearch24", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskSearch32() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskSearch32", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskSearch48() As System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("TaskSearch48", resourceCulture), System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property TaskSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("TaskSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property

    Public Shared ReadOnly Property BraledorLogoSvg() As DevExpress.Utils.Svg.SvgImage
        Get
            Return CType(ResourceManager.GetObject("BraledorLogoSvg", resourceCulture), DevExpress.Utils.Svg.SvgImage)
        End Get
    End Property
End Class
