' Stand-in for the shell's sign-in: it issues a new session in the stand-in vendor management
' service and puts it into the root WorkItem's "SessionID" item. No user or password is asked.

Namespace StandIn

    Public Class AuthenticationService
        Implements IAuthenticationService

        <ServiceDependency()>
        Public Property Workitem As WorkItem

        Public Sub Authenticate() Implements IAuthenticationService.Authenticate
            Workitem.RootWorkItem.Items.Add(VendorManagementService.IssueSession(), "SessionID")
        End Sub
    End Class

End Namespace
