''' <summary>
''' A connectivity problem opens the "Connectivity Problem" dialog with its reason; Retry repeats
''' the call and Cancel ends the application (job 20). Without a work item there is no dialog: the
''' problem is thrown to the caller.
''' </summary>
Public Class ConnectivityTests

    <Fact>
    Public Sub RetryRepeatsTheCallWhichAnswersOnceTheServiceIsBack()
        Dim vendors = TestShell.Vendors(StartModule())
        vendors.IsMySessionGood()
        CloseConnected()
        Dim dialog = AnswerConnectivityDialog("Retry", Sub(text) OpenStandIns())

        Dim isGood = vendors.IsMySessionGood()

        Assert.True(isGood)
        Assert.EndsWith("Reason: Remote endpoint could not be found or reached.", dialog.Result)
    End Sub

    <Fact>
    Public Sub WithoutAWorkItemASaveThrowsTheConnectivityProblem()
        ' The next StartModule opens a new stand-in.
        CloseConnected()
        Using vendors As New VendorManagementProxyService()
            Assert.Throws(Of Exception)(Sub() vendors.SaveGroupTraining(New GroupTrainingDatasetEntity()))
        End Using
    End Sub

    <Fact>
    Public Sub CancelEndsTheProcessWithExitCodeZero()
        CloseConnected()
        Try
            Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ModuleTests.exe") & """") With {
                .UseShellExecute = False, .RedirectStandardOutput = True}
            Using child = Process.Start(start)
                Dim output = child.StandardOutput.ReadToEnd()
                child.WaitForExit()

                Assert.Equal(0, child.ExitCode)
                Assert.Contains("Reason: Remote endpoint could not be found or reached.", output)
                Assert.DoesNotContain("returned", output)
            End Using
        Finally
            OpenStandIns()
        End Try
    End Sub

End Class

''' <summary>
''' The child process of the Cancel test: the module is started with the service at
''' VendorManagementEndPoint's address unreachable, the dialog's text is printed and Cancel pressed.
''' </summary>
Friend Module CancelChild

    Sub Main()
        Dim vendors = TestShell.Vendors(StartModule(withStandIns:=False))
        AnswerConnectivityDialog("Cancel", Sub(text) Console.WriteLine(text))
        vendors.GetVendor(Guid.NewGuid())
        Console.WriteLine("returned")
    End Sub

End Module
