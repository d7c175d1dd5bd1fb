<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Does the shell's part for the tests: the stand-in services at the two configured endpoints, a
''' root WorkItem with the module started on it, and answers to the connectivity dialog.
''' </summary>
Friend Module TestShell

    Private _connected As StandIn.VendorManagementService
    Private _local As StandIn.VendorManagementService

    ''' <summary>
    ''' Opens the stand-ins at VendorManagementEndPoint's and VendorManagementServiceLocalEndPoint's
    ''' addresses, those that are not open yet.
    ''' </summary>
    Friend Sub OpenStandIns()
        If _connected Is Nothing Then _connected = StandIn.VendorManagementService.Open("VendorManagementEndPoint")
        If _local Is Nothing Then _local = StandIn.VendorManagementService.Open("VendorManagementServiceLocalEndPoint")
    End Sub

    Friend ReadOnly Property Connected As StandIn.VendorManagementService
        Get
            OpenStandIns()
            Return _connected
        End Get
    End Property

    Friend ReadOnly Property Local As StandIn.VendorManagementService
        Get
            OpenStandIns()
            Return _local
        End Get
    End Property

    ''' <summary>
    ''' Closes the stand-in at VendorManagementEndPoint's address; OpenStandIns opens a new one.
    ''' </summary>
    Friend Sub CloseConnected()
        If _connected IsNot Nothing Then _connected.Close()
        _connected = Nothing
    End Sub

    ''' <summary>
    ''' A root WorkItem with "Connected", the sign-in and the started module, as a shell makes it.
    ''' </summary>
    Friend Function StartModule(Optional ByVal isConnected As Boolean = True, Optional ByVal withStandIns As Boolean = True) As WorkItem
        ' The connectivity dialog would leave a Windows Forms synchronization context on the test's
        ' thread, which no message loop runs; Mono's HTTP client now and then waits on it, and the
        ' module's next call then times out.
        WindowsFormsSynchronizationContext.AutoInstall = False
        If withStandIns Then OpenStandIns()
        Dim root As New WorkItem()
        root.Items.Add(isConnected, "Connected")
        root.Services.AddNew(Of StandIn.AuthenticationService, IAuthenticationService)()
        Dim moduleInit As New ModuleInitializer(root)
        moduleInit.AddServices()
        moduleInit.Load()
        Return root
    End Function

    Friend Function Vendors(ByVal root As WorkItem) As IVendorManagementProxyService
        Return root.Services.Get(Of IVendorManagementProxyService)(True)
    End Function

    ''' <summary>
    ''' On another thread: waits for the "Connectivity Problem" dialog, hands its text to the
    ''' callback, then presses the named button. The task answers the dialog's text.
    ''' </summary>
    Friend Function AnswerConnectivityDialog(ByVal button As String, Optional ByVal beforePress As Action(Of String) = Nothing) As Task(Of String)
        Return Task.Run(Function()
                            Dim deadline = DateTime.Now.AddSeconds(60)
                            Do While DateTime.Now < deadline
                                Dim dialog As Form = Nothing
                                Try
                                    dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "Connectivity Problem")
                                Catch ex As InvalidOperationException
                                End Try
                                If dialog IsNot Nothing Then
                                    ' Mono's message box keeps its text in this field.
                                    Dim text = CStr(dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(dialog))
                                    If beforePress IsNot Nothing Then beforePress(text)
                                    dialog.Invoke(New Action(Sub() dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()))
                                    Return text
                                End If
                                Threading.Thread.Sleep(100)
                            Loop
                            Return Nothing
                        End Function)
    End Function

End Module
