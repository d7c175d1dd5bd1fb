''' <summary>
''' Sign-in again on "Session does not exist" (job 18) and service faults reported as exceptions
''' (job 19).
''' </summary>
Public Class SessionAndFaultTests

    ''' <summary>
    ''' The stand-in sign-in, counting how often the module asks for it.
    ''' </summary>
    Public Class CountingSignIn
        Inherits StandIn.AuthenticationService
        Implements IAuthenticationService

        ''' <summary>
        ''' Shared, so it counts sign-ins from every instance; a reset between tests is enough
        ''' because the shell turns off parallel test runs.
        ''' </summary>
        Public Shared Count As Integer

        Public Shadows Sub Authenticate() Implements IAuthenticationService.Authenticate
            Count += 1
            MyBase.Authenticate()
        End Sub
    End Class

    <Fact>
    Public Sub UnknownSessionSignsInOnceAndTheSaveIsRepeatedWithTheNewSession()
        Dim root = StartModule()
        Dim staleSession = Guid.NewGuid()
        ' A random Guid that no sign-in issued, so the save starts from an unknown session.
        root.Items.Add(staleSession, "SessionID")
        root.Services.AddNew(Of CountingSignIn, IAuthenticationService)()
        ' Reset here, since earlier tests leave the shared count behind.
        CountingSignIn.Count = 0
        Dim vendors = TestShell.Vendors(root)
        Dim vendor As New Vendor With {.ID = Guid.NewGuid(), .StoreName = "Corner Market"}
        Dim entity As New VendorDatasetEntity With {.VendorList = {vendor}}

        Dim saved = vendors.SaveVendor(vendor.ID, entity)

        Dim newSession = CType(root.Items.Get("SessionID"), Guid)
        Assert.Equal(1, CountingSignIn.Count)
        Assert.NotEqual(staleSession, newSession)
        Assert.Equal(newSession, entity.SessionID)
        Assert.Equal(newSession, saved.SessionID)
        Assert.Equal("Corner Market", Assert.Single(vendors.GetVendor(vendor.ID).VendorList).StoreName)
        ' Still one: the read reuses the new session instead of signing in again.
        Assert.Equal(1, CountingSignIn.Count)
    End Sub

    <Fact>
    Public Sub TypedFaultSurfacesWithItsTextDetailLinesCutAt2000AndTheErrorID()
        Dim vendors = TestShell.Vendors(StartModule())
        vendors.IsMySessionGood()
        ' Joined with CRLFs, the reason, message and first detail take 35 characters. This line
        ' pushes the text to 3035, so only 1965 x's survive the cut at 2000.
        Dim longLine = New String("x"c, 3000)
        Connected.NextFault = New FaultException(Of TALMEBEXServiceException)(
            New TALMEBEXServiceException With {.Message = "Vendor locked", .Exceptions = {"first", longLine}, .ErrorId = 42}, New FaultReason("Save failed"))

        Dim withErrorID = Assert.Throws(Of Exception)(Sub() vendors.GetVendor(Guid.NewGuid()))

        Assert.Equal(("Save failed" & vbCrLf & "Vendor locked" & vbCrLf & "first" & vbCrLf & longLine).Substring(0, 2000), withErrorID.Message)
        Assert.Equal(42, withErrorID.Data("ErrorID"))

        ' The same fault without an ErrorId, so Data must get no ErrorID entry.
        Connected.NextFault = New FaultException(Of TALMEBEXServiceException)(
            New TALMEBEXServiceException With {.Message = "Vendor locked", .Exceptions = {"first"}}, New FaultReason("Save failed"))
        Dim withoutErrorID = Assert.Throws(Of Exception)(Sub() vendors.GetVendor(Guid.NewGuid()))

        Assert.Equal("Save failed" & vbCrLf & "Vendor locked" & vbCrLf & "first", withoutErrorID.Message)
        Assert.False(withoutErrorID.Data.Contains("ErrorID"))
    End Sub

    <Fact>
    Public Sub UntypedFaultSurfacesWithItsOwnMessage()
        Dim vendors = TestShell.Vendors(StartModule())
        vendors.IsMySessionGood()
        ' An untyped fault carries no detail, so its reason text must surface as the whole
        ' message.
        Connected.NextFault = New FaultException("Vendor service failed")

        Dim thrown = Assert.Throws(Of Exception)(Sub() vendors.GetVendor(Guid.NewGuid()))

        Assert.Equal("Vendor service failed", thrown.Message)
    End Sub

End Class
