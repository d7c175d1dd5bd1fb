' Exposes the infrastructure's UI extension site names through inheritance, with nothing added.
Imports TALMEBEX.Services.VendorManagement.BusinessObjects
Namespace Global.Constants

    Public Class UIExtensionSiteNames
        Inherits TALMEBEX.Infrastructure.Interface.Constants.UIExtensionSiteNames

    End Class
End Namespace
