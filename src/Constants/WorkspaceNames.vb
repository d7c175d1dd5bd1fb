' Inherits the infrastructure's workspace names unchanged, and this subclass declares no members.
Imports TALMEBEX.Services.VendorManagement.BusinessObjects
Namespace Global.Constants
    Public Class WorkspaceNames
        Inherits TALMEBEX.Infrastructure.Interface.Constants.WorkspaceNames

    End Class
End Namespace
