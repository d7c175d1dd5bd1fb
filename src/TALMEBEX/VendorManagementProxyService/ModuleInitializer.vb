' Registers the vendor management proxy with the composite UI application: the injected root
' WorkItem is kept so AddServices can create a VendorManagementProxyService and register it under
' IVendorManagementProxyService, making it resolvable by that interface.
Imports TALMEBEX.Services.VendorManagement.BusinessObjects
Imports Microsoft.Practices.CompositeUI
Imports Microsoft.Practices.ObjectBuilder
Imports TALMEBEX.Services.Base
Imports Microsoft.Practices.CompositeUI.EventBroker
Imports Microsoft.Practices.CompositeUI.Utility

Namespace Global.TALMEBEX.VendorManagementProxyService
Public Class ModuleInitializer
    Inherits ModuleInit

    Private _rootWorkItem As WorkItem

    <InjectionConstructor()> _
    Public Sub New( _
      <ServiceDependency()> ByVal rootWorkItem As WorkItem)

        ' Stored because AddServices, which runs after construction, needs it.
        _rootWorkItem = rootWorkItem

    End Sub

    Public Overrides Sub Load()
        MyBase.Load()

    End Sub

    Public Overrides Sub AddServices()

        'Add the WorkItem's services.
        _rootWorkItem.Services.AddNew(Of VendorManagementProxyService, IVendorManagementProxyService)()

        'Call base.
        MyBase.AddServices()

    End Sub

End Class
End Namespace
