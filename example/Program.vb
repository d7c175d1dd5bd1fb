''' <summary>
''' Does the shell's part and no more: opens the stand-in vendor management service, builds the root
''' WorkItem, registers the sign-in, starts the module as a shell does and makes a few calls through
''' IVendorManagementProxyService.
''' </summary>
Module Program

    Sub Main()
        Dim service = StandIn.VendorManagementService.Open("VendorManagementEndPoint")
        Try
            Dim root As New WorkItem()
            root.Items.Add(True, "Connected")
            root.Services.AddNew(Of StandIn.AuthenticationService, IAuthenticationService)()

            Dim moduleInit As New ModuleInitializer(root)
            moduleInit.AddServices()
            moduleInit.Load()
            Dim vendors = root.Services.Get(Of IVendorManagementProxyService)(True)

            ' No "SessionID" yet: the service answers "Session does not exist" and the module signs in.
            Dim entity = vendors.GetNewVendor()
            Dim vendor = entity.VendorList(0)
            Console.WriteLine("New vendor {0} (isNew {1}), signed in with session {2}", vendor.ID, vendor.isNew, root.Items.Get("SessionID"))

            vendor.StoreName = "Corner Market"
            vendor.FFVendorID = 4711
            vendors.SaveVendor(vendor.ID, entity)

            Dim readBack = vendors.GetVendor(vendor.ID).VendorList(0)
            Console.WriteLine("Read back: vendor {0}, FF vendor number {1}, store name {2}", readBack.ID, readBack.FFVendorID, readBack.StoreName)
            Console.WriteLine("GetVendorIsValid(""4711""): {0}", vendors.GetVendorIsValid("4711"))
        Finally
            service.Close()
        End Try
    End Sub

End Module
