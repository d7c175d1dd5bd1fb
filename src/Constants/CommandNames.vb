' Inherits the infrastructure's command-name constants and adds no members of its own.
Imports TALMEBEX.Services.VendorManagement.BusinessObjects
Namespace Global.Constants


    Public Class CommandNames
        Inherits TALMEBEX.Infrastructure.Interface.Constants.CommandNames

    End Class

End Namespace
