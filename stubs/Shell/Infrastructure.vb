' Stand-in for the shell's infrastructure interface assembly (TALMEBEX.Infrastructure.Interface):
' the sign-in service's interface and the constant classes that the module's Constants inherit.
Namespace TALMEBEX.Infrastructure.Interface

    ''' <summary>
    ''' Signs the user in and puts the new session into the root WorkItem's "SessionID" item.
    ''' </summary>
    Public Interface IAuthenticationService
        Sub Authenticate()
    End Interface

End Namespace

Namespace TALMEBEX.Infrastructure.Interface.Constants

    Public Class CommandNames
    End Class

    Public Class EventTopicNames
    End Class

    Public Class UIExtensionSiteNames
    End Class

    Public Class WorkspaceNames
    End Class

End Namespace
