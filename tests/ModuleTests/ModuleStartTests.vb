Imports Microsoft.Practices.CompositeUI
Imports TALMEBEX.VendorManagementProxyService
Imports Xunit

Public Class ModuleStartTests

    <Fact>
    Public Sub AddServicesRegistersTheProxyWithTheWorkItemInjected()
        Dim root As New WorkItem()
        root.Items.Add(False, "Connected")
        Dim moduleInit As New ModuleInitializer(root)
        moduleInit.AddServices()
        moduleInit.Load()

        Dim service = root.Services.Get(Of IVendorManagementProxyService)(True)

        Assert.IsType(Of VendorManagementProxyService)(service)
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        Assert.Same(root, GetType(VendorManagementProxyService).GetField("_workitem", flags).GetValue(service))
        Assert.Equal("VendorManagementServiceLocalEndPoint", GetType(VendorManagementProxyService).GetField("_endPoint", flags).GetValue(service))
    End Sub

End Class
