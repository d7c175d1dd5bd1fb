' Reuses the infrastructure's event topic names through inheritance and adds none here.
Imports TALMEBEX.Services.VendorManagement.BusinessObjects
Namespace Global.Constants

    Public Class EventTopicNames
        Inherits TALMEBEX.Infrastructure.Interface.Constants.EventTopicNames

    End Class
End Namespace
