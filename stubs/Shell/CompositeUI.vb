' Stand-in for Composite UI (Microsoft.Practices.CompositeUI), which no registry serves: only the
' members that the module and its starts call.
Namespace Microsoft.Practices.CompositeUI

    ''' <summary>
    ''' Marks a constructor parameter or property that the WorkItem fills when it builds the object:
    ''' a WorkItem gets the WorkItem, any other type the service registered under that type.
    ''' </summary>
    <AttributeUsage(AttributeTargets.Parameter Or AttributeTargets.Property)> _
    Public Class ServiceDependencyAttribute
        Inherits Attribute
    End Class

    ''' <summary>
    ''' Base of a module's initializer. The shell calls AddServices, then Load.
    ''' </summary>
    Public MustInherit Class ModuleInit
        Public Overridable Sub AddServices()
        End Sub

        Public Overridable Sub Load()
        End Sub
    End Class

    ''' <summary>
    ''' Holds the items and services that the shell and its modules share. This stand-in has no child
    ''' WorkItems, so each WorkItem is its own root.
    ''' </summary>
    Public Class WorkItem
        Public ReadOnly Property Items As New ItemCollection()
        Public ReadOnly Property Services As ServiceCollection

        Public Sub New()
            Services = New ServiceCollection(Me)
        End Sub

        Public ReadOnly Property RootWorkItem As WorkItem
            Get
                Return Me
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Items by ID. Adding under an ID that is already there replaces that item.
    ''' </summary>
    Public Class ItemCollection
        Private ReadOnly _items As New Dictionary(Of String, Object)

        Public Sub Add(ByVal item As Object, ByVal id As String)
            _items(id) = item
        End Sub

        Public Function Contains(ByVal id As String) As Boolean
            Return _items.ContainsKey(id)
        End Function

        ''' <summary>
        ''' Nothing when no item has that ID.
        ''' </summary>
        Public Function [Get](ByVal id As String) As Object
            Dim item As Object = Nothing
            _items.TryGetValue(id, item)
            Return item
        End Function
    End Class

    ''' <summary>
    ''' Services by the type they are registered under.
    ''' </summary>
    Public Class ServiceCollection
        Private ReadOnly _workItem As WorkItem
        Private ReadOnly _services As New Dictionary(Of Type, Object)

        Public Sub New(ByVal workItem As WorkItem)
            _workItem = workItem
        End Sub

        ''' <summary>
        ''' Nothing when no service is registered under T, unless ensureExists asks for an
        ''' exception instead.
        ''' </summary>
        Public Function [Get](Of T)(ByVal ensureExists As Boolean) As T
            Return CType(Find(GetType(T), ensureExists), T)
        End Function

        Private Function Find(ByVal serviceType As Type, ByVal ensureExists As Boolean) As Object
            Dim service As Object = Nothing
            If Not _services.TryGetValue(serviceType, service) AndAlso ensureExists Then
                Throw New InvalidOperationException("No service is registered as " & serviceType.FullName & ".")
            End If
            Return service
        End Function

        ''' <summary>
        ''' Builds a TService, fills each property marked ServiceDependency and registers it under
        ''' TRegisterAs.
        ''' </summary>
        Public Function AddNew(Of TService As New, TRegisterAs)() As TService
            Dim service As New TService()
            For Each prop As System.Reflection.PropertyInfo In GetType(TService).GetProperties()
                If prop.IsDefined(GetType(ServiceDependencyAttribute), True) Then
                    prop.SetValue(service, If(prop.PropertyType Is GetType(WorkItem), _workItem, Find(prop.PropertyType, True)), Nothing)
                End If
            Next
            _services(GetType(TRegisterAs)) = service
            Return service
        End Function
    End Class

End Namespace
