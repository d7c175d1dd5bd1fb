' Client-side proxy for the vendor management service. Each public method forwards one operation
' to a new VendorManagementServiceClient and sends the SessionID held in the injected work item,
' either as the first argument of a read or inside the entity of a save. The Workitem setter has
' to run before any call, because it supplies that session and picks the endpoint configuration
' from the work item's Connected flag. Failures go through three catch branches, in the same order
' in every method. A typed fault saying the session no longer exists triggers re-authentication
' and a recursive repeat, and any other fault is rethrown as a plain exception. A communication
' failure asks the user to Retry, which repeats the call recursively, or Cancel, which ends the
' process.
Imports TALMEBEX.Services.VendorManagement.BusinessObjects
Imports System.ServiceModel
Imports System.Windows.Forms
Imports Microsoft.Practices.CompositeUI
Imports Microsoft.Practices.CompositeUI.Services
Imports TALMEBEX.Infrastructure.Interface
Namespace Global.TALMEBEX.VendorManagementProxyService
''' <summary>
''' Implements the proxy interface on top of the generated service client. The only state kept
''' between calls is the work item and the chosen endpoint name, so one instance can serve any
''' number of calls one after another.
''' </summary>
Public Class VendorManagementProxyService
    Implements IVendorManagementProxyService, IDisposable
#Region " Identify Host (online/offline) "
    ''' <summary>
    ''' Set only through the Workitem property. Every public method reads SessionID from its Items,
    ''' and the recovery branches use its RootWorkItem and Services, so the proxy needs it before
    ''' its first call.
    ''' </summary>
    Private _workitem As WorkItem
    ''' <summary>
    ''' Read only inside the Workitem setter to choose _endPoint, and nothing else in this class
    ''' consults it. Connectivity is therefore fixed at the moment the work item was set.
    ''' </summary>
    Private _isConnected As Boolean
    ''' <summary>
    ''' Name of an endpoint configuration, passed to each VendorManagementServiceClient constructor.
    ''' The initial value is the online endpoint, and it stays in use if the Workitem setter never
    ''' runs.
    ''' </summary>
    Private _endPoint As String = "VendorManagementEndPoint"

    ''' <summary>
    ''' Marked for Composite UI injection, so the work item is set when this service is built
    ''' through the container. Setting it again re-reads Connected and can switch the endpoint used
    ''' by every later call.
    ''' </summary>
    <ServiceDependency()> _
    Public WriteOnly Property Workitem() As WorkItem
        Set(ByVal value As WorkItem)
            _workitem = value

            ' DirectCast needs a Boolean stored under Connected. A value of any other type throws
            ' InvalidCastException here, after _workitem has already been replaced but before
            ' _endPoint changes.
            _isConnected = DirectCast(_workitem.Items.Get("Connected"), Boolean)

            ' For example, Connected = True sends later calls to VendorManagementEndPoint and
            ' False sends them to VendorManagementServiceLocalEndPoint. A call already running
            ' keeps the client it built with the old name.
            If _isConnected Then
                _endPoint = "VendorManagementEndPoint"
            Else
                _endPoint = "VendorManagementServiceLocalEndPoint"
            End If
        End Set
    End Property
#End Region
#Region " Exceptions"
    ''' <summary>
    ''' Decides what happens after a failure that is not a SOAP fault. Only a CommunicationException
    ''' or one of its subclasses produces a return value: the user's Retry or Cancel choice. Without
    ''' a work item it is thrown again, as is every other exception type, so callers get a value
    ''' only for connectivity problems that the user was asked about. Callers treat Retry as "repeat
    ''' the call" and anything else as "end the process".
    ''' </summary>
    Private Function ReThrowException(ByVal ex As System.Exception) As MsgBoxResult
        ' Nothing here is the enum's zero value, which is not one of the MsgBoxResult members.
        ' Every path that reaches the Return has shown the dialog and overwritten it, so callers
        ' never receive this starting value.
        Dim result As MsgBoxResult = Nothing

        ' TypeOf also matches subclasses, so EndpointNotFoundException or ServerTooBusyException
        ' take this branch. A TimeoutException is not a CommunicationException, so it is thrown
        ' again without any dialog.
        If TypeOf (ex) Is ServiceModel.CommunicationException Then
            ' Without a work item the user is not asked, and the failure is thrown again.
            If Not (_workitem Is Nothing) Then
                ' The reason is the fixed sentence chosen by exception type in
                ' GetCommunicationExceptionReason, or the exception's own message for types that
                ' have no case there.
                Dim reason As String = GetCommunicationExceptionReason(CType(ex, ServiceModel.CommunicationException))
                ' MessageBox returns a DialogResult, and the CType keeps the user's choice because
                ' both enums give Retry the value 4 and Cancel the value 2. With RetryCancel
                ' buttons, pressing Esc or closing the box also returns Cancel. The dialog is
                ' modal, so the calling method waits here until the user answers.
                result = CType(MessageBox.Show( _
                    String.Format("The workstation or application cannot communicate with the server." & vbCrLf & _
                    "When the connectivity problem has been resolved, press Retry;" & vbCrLf & _
                    "otherwise, press Cancel to close the application." & vbCrLf & vbCrLf & _
                    "Reason: {0}", reason), _
                    "Connectivity Problem", _
                    MessageBoxButtons.RetryCancel, _
                    MessageBoxIcon.Question), MsgBoxResult)
            Else
                ' The rethrown exception is a plain System.Exception built from the original's
                ' message and inner exception, not the original itself. Callers cannot catch it by
                ' the first exception's type, and the first stack trace is not carried along.
                Throw New System.Exception(ex.Message, ex.InnerException)
            End If
        Else
            ' Same wrapping for every failure that is not a communication failure. Examples are a
            ' NullReferenceException when no work item was set, or an InvalidCastException from
            ' reading SessionID.
            Throw New System.Exception(ex.Message, ex.InnerException)
        End If

        Return result
    End Function
    ''' <summary>
    ''' Untyped SOAP faults always throw. Overload resolution picks this Sub when the argument's
    ''' static type is FaultException, and the typed-fault Sub for FaultException(Of
    ''' TALMEBEXServiceException).
    ''' </summary>
    Private Sub ReThrowException(ByVal ex As ServiceModel.FaultException)
        Throw New System.Exception(ex.Message, ex.InnerException)
    End Sub
    ''' <summary>
    ''' Builds one readable message from a typed service fault and throws it. The message holds the
    ''' fault's Message, then Detail.Message, then each string of Detail.Exceptions, one per line,
    ''' cut to at most 2,000 characters. The server's ErrorId travels in the new exception's Data.
    ''' </summary>
    Private Sub ReThrowException(ByVal ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException))
        If Not (ex.Detail Is Nothing) Then
            Dim message As String = ex.Message & vbCrLf & ex.Detail.Message
            ' Detail.Exceptions keeps its order in the message, and each entry follows a CrLf.
            For Each s As String In ex.Detail.Exceptions
                message &= vbCrLf & s
            Next
            ' Example: a combined message of 2,500 characters keeps its first 2,000, so trailing
            ' entries of Detail.Exceptions may be dropped. A message of 2,000 characters or fewer
            ' is kept whole.
            If message.Length > 2000 Then
                message = message.Substring(0, 2000)
            End If
            ' As in the other overloads, the inner exception is the fault's InnerException. The
            ' fault object and its Detail are not reachable from what callers catch, except
            ' through the text and the ErrorID entry.
            Dim detailEx As New Exception(message, ex.InnerException)
            ' Callers can read the server's error id from Data under the key ErrorID instead of
            ' parsing the message text. No entry is added when ErrorId compares equal to Nothing.
            If Not (detailEx.Data Is Nothing) AndAlso Not (ex.Detail.ErrorId = Nothing) Then
                ' Checking Contains first updates an existing ErrorID entry in place, because Add
                ' on a dictionary throws when the key is already present.
                If detailEx.Data.Contains("ErrorID") Then
                    detailEx.Data("ErrorID") = ex.Detail.ErrorId
                Else
                    detailEx.Data.Add("ErrorID", ex.Detail.ErrorId)
                End If
            End If
            Throw detailEx
        Else
            ' A typed fault without Detail becomes the same plain exception as an untyped fault:
            ' message and inner exception only, with no ErrorID entry.
            Throw New System.Exception(ex.Message, ex.InnerException)
        End If

    End Sub
#End Region
#Region " Consts "
    ''' <summary>
    ''' Maps a communication failure to a short sentence for the Connectivity Problem dialog. Select
    ''' Case True runs the TypeOf tests top to bottom and the first true one wins. A case for a
    ''' subclass must therefore stay above any case for its base type, or it will never be chosen.
    ''' </summary>
    Private Function GetCommunicationExceptionReason(ByVal ex As System.ServiceModel.CommunicationException) As String
        Dim result As String = String.Empty
        Select Case True
            Case TypeOf (ex) Is System.ServiceModel.ActionNotSupportedException
                result = "The action related to the operation invoked does not match any action of operations in the server."
            Case TypeOf (ex) Is System.ServiceModel.AddressAccessDeniedException
                result = "Access to the address is denied."
            Case TypeOf (ex) Is System.ServiceModel.AddressAlreadyInUseException
                result = "Address is unavailable because it is already in use."
            Case TypeOf (ex) Is System.ServiceModel.ChannelTerminatedException
                result = "Channel is terminated due to server closing the associated connection."
            Case TypeOf (ex) Is System.ServiceModel.CommunicationObjectAbortedException
                result = "The call to a communication object has aborted."
            Case TypeOf (ex) Is System.ServiceModel.CommunicationObjectFaultedException
                result = "The call to a communication object has faulted."
            Case TypeOf (ex) Is System.ServiceModel.Dispatcher.MessageFilterException
                result = "The quota of nodes inspected by a filter is exceeded."
            Case TypeOf (ex) Is System.ServiceModel.EndpointNotFoundException
                result = "Remote endpoint could not be found or reached."
            ' FaultException is itself a CommunicationException, so if one is passed in it gets
            ' this fixed text rather than its own message.
            Case TypeOf (ex) Is System.ServiceModel.FaultException
                result = "SOAP Fault."
            Case TypeOf (ex) Is System.ServiceModel.PoisonMessageException
                result = "The Message is deemed poison."
            Case TypeOf (ex) Is System.ServiceModel.ProtocolException
                result = "Communication with the remote party is impossible due to mismatched data transfer protocols."
            Case TypeOf (ex) Is System.ServiceModel.Security.MessageSecurityException
                result = "Error with the security applied on a message."
            Case TypeOf (ex) Is System.ServiceModel.Security.SecurityAccessDeniedException
                result = "Security authorization request failed."
            Case TypeOf (ex) Is System.ServiceModel.Security.SecurityNegotiationException
                result = "Error in negotiating the security context for a message."
            Case TypeOf (ex) Is System.ServiceModel.ServerTooBusyException
                result = "Server is too busy to accept a message."
            Case TypeOf (ex) Is System.ServiceModel.ServiceActivationException
                result = "Service failed to activate."
            ' Any other CommunicationException, including the base type itself, shows its own
            ' Message as the reason. The dialog text then depends entirely on what the
            ' communication stack put into that message.
            Case Else
                result = ex.Message
        End Select
        Return result
    End Function
#End Region
    ''' <summary>
    ''' Environment.Exit ends the whole process with exit code 0 and does not return. The caller
    ''' that chose Cancel never gets a result back, and no code after this call runs.
    ''' </summary>
    Private Sub CloseApplication()
        Environment.Exit(0)
    End Sub
    ''' <summary>
    ''' Asks the server whether the current SessionID is still valid. Unlike the other methods, it
    ''' builds the client outside a Using block and closes or aborts it itself. It follows the same
    ''' three-way recovery for failures.
    ''' </summary>
    Public Function IsMySessionGood() As Boolean Implements IVendorManagementProxyService.IsMySessionGood
        Dim client As VendorManagementServiceClient
        Dim isValid As Boolean = False
        ' The constructor runs before the Try, so a failure here reaches the caller unwrapped and
        ' without the Retry dialog. One example is having no endpoint configuration with the name
        ' in _endPoint.
        client = New VendorManagementServiceClient(_endPoint)
        Dim sessionID As Guid
        Try
            ' Without a SessionID item, sessionID keeps the default value of Guid and is sent
            ' unchanged.
            If _workitem.Items.Contains("SessionID") Then
                sessionID = CType(_workitem.Items.Get("SessionID"), Guid)
            End If


            ' The server's Boolean answer is the only way isValid becomes True on a first attempt.
            ' The later branches can only replace it with the outcome of a repeated call.
            isValid = client.IsMySessionGood(sessionID)
            ' Close is reached only after a successful call. Each failure branch calls Abort
            ' instead, which drops the channel without the close handshake that a faulted channel
            ' cannot complete.
            client.Close()
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If Not (client Is Nothing) Then
                client.Abort()
            End If
            ' The check compares the fault's Message text, ignoring case under the current
            ' culture. Any other wording, or the same text appearing only inside Detail, goes to
            ' ReThrowException and is thrown.
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                ' Stores True under the id SetForLoginAgain in the root work item, the top of the
                ' work item tree, before Authenticate runs.
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                ' Get with True throws when no IAuthenticationService is registered, rather than
                ' returning Nothing. Authenticate finishes before the repeat below starts.
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                ' The repeat is a recursive call that reads SessionID from the work item again, so
                ' it sends whatever session is stored there after Authenticate. Its result, or its
                ' exception, becomes the outcome of this call.
                isValid = IsMySessionGood()
            Else
                ' Any other typed fault leaves as a plain exception that carries the combined
                ' detail text and the ErrorID entry.
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            If Not (client Is Nothing) Then
                client.Abort()
            End If
            ' Untyped faults are always rethrown, and the channel is aborted first so that nothing
            ' stays open.
            ReThrowException(ex)
        Catch ex As System.Exception
            If Not (client Is Nothing) Then
                client.Abort()
            End If
            ' Everything else lands here, including connection failures. ReThrowException either
            ' throws or, after showing the dialog, returns the user's choice.
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                ' Retry repeats the whole check recursively with a new client. Each further Retry
                ' adds one more nested call until an attempt returns, throws, or Cancel is chosen.
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    isValid = IsMySessionGood()
                Else
                    ' Any answer other than Retry ends the process here.
                    CloseApplication()
                End If
            End If
        End Try
        Return isValid
    End Function
    ''' <summary>
    ''' Fetches the FI dataset for number. Like the other read methods, it reads _workitem without
    ''' checking it for Nothing. Without a work item, the NullReferenceException is caught by the
    ''' last branch and thrown again as a plain exception.
    ''' </summary>
    Public Function GetFI(ByVal number As Integer) As TALMEBEX.Services.VendorManagement.BusinessObjects.FIDatasetEntity Implements IVendorManagementProxyService.GetFI
        ' The empty entity is only a starting value. Each successful path replaces it with the
        ' server's entity or with a repeated call's result.
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.FIDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.FIDatasetEntity()
        Try
            ' A new client is built per call, using the endpoint chosen when the work item was
            ' set. The Using block disposes it whether the call returns or throws.
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If

                ' Read operations always take the session as their first argument; number is
                ' passed on unchanged.
                result = client.GetFI(sessionId, number)
            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            ' Catch order matters. The typed fault must come first because it is also a
            ' FaultException. FaultException must come before System.Exception because it is a
            ' CommunicationException and would otherwise reach the Retry dialog.
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                result = GetFI(number)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ' Untyped faults, such as a service fault sent without a detail object, are thrown as
            ' plain exceptions and never offer Retry.
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    ' Retry calls GetFI again with the same number and a new client.
                    result = GetFI(number)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Fetches the group training dataset. The session is its only input.
    ''' </summary>
    Public Function GetGroupTraining() As TALMEBEX.Services.VendorManagement.BusinessObjects.GroupTrainingDatasetEntity Implements IVendorManagementProxyService.GetGroupTraining
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.GroupTrainingDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.GroupTrainingDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' The returned entity replaces the empty starting value only when the call
                ' completes without an exception.
                result = client.GetGroupTraining(sessionId)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            ' The repeat after re-authentication takes no arguments, so it depends entirely on the
            ' refreshed SessionID in the work item.
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                result = GetGroupTraining()
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            ' A dropped connection, a busy server or an unreachable endpoint reaches this branch
            ' and shows the Retry/Cancel dialog. Other exceptions are thrown from inside
            ' ReThrowException and leave this method.
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetGroupTraining()
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Fetches owners for shortDc, passed on as given. The GetOwners overload without arguments
    ''' further down returns a different read-only type from a different service operation.
    ''' </summary>
    Public Function GetOwners(ByVal shortDc As String) As TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetEntity Implements IVendorManagementProxyService.GetOwners
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If

                ' shortDc follows the session. Neither value is checked here, so an empty or
                ' Nothing shortDc goes to the server as it is.
                result = client.GetOwners(sessionId, shortDc)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)

            ' shortDc is carried into the repeat unchanged, so the repeated request differs from
            ' the first only in its session.
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                result = GetOwners(shortDc)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    ' Retry sends the same shortDc again through a fresh client.
                    result = GetOwners(shortDc)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Fetches the price survey dataset for the session. GetSurveyProduct and
    ''' GetVendorDetailProductPeerGroup return the same entity type from other operations.
    ''' </summary>
    Public Function GetPriceSurvey() As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity Implements IVendorManagementProxyService.GetPriceSurvey
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                result = client.GetPriceSurvey(sessionId)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                ' The recursive repeat also re-reads _endPoint, but that value changes only if the
                ' work item is set again in the meantime.
                result = GetPriceSurvey()
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    ' Retry reuses the same _endPoint. A switch between the online and local
                    ' endpoints happens only if the Workitem setter runs again.
                    result = GetPriceSurvey()
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Fetches price survey data for surveyVendorId. The result is returned in the same
    ''' PriceSurveyDatasetEntity type that GetPriceSurvey uses.
    ''' </summary>
    Public Function GetSurveyProduct(ByVal surveyVendorId As System.Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity Implements IVendorManagementProxyService.GetSurveyProduct
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' surveyVendorId follows the session, the same argument order used by every read
                ' operation here.
                result = client.GetSurveyProduct(sessionId, surveyVendorId)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                ' Both the re-authentication repeat and the Retry repeat pass surveyVendorId again
                ' unchanged.
                result = GetSurveyProduct(surveyVendorId)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetSurveyProduct(surveyVendorId)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Fetches the peer group for id.
    ''' </summary>
    Public Function GetVendorPeerGroup(ByVal id As Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorPeerGroupDatasetEntity Implements IVendorManagementProxyService.GetVendorPeerGroup
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorPeerGroupDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.VendorPeerGroupDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' id follows the session. Both are Guids, so swapping them would still compile,
                ' and the order must match the service client's signature.
                result = client.GetVendorPeerGroup(sessionId, id)
            End Using

        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                ' After Authenticate, the same id is requested again under the new session.
                result = GetVendorPeerGroup(id)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetVendorPeerGroup(id)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Fetches one vendor by id.
    ''' </summary>
    Public Function GetVendor(ByVal id As Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity Implements IVendorManagementProxyService.GetVendor
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' As in GetVendorPeerGroup, the session comes first and the vendor id second.
                result = client.GetVendor(sessionId, id)
            End Using

        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                ' Recovery from an expired session repeats the fetch for the same id.
                result = GetVendor(id)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetVendor(id)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Fetches RSR data for vendor id between startdate and enddate. The dates go to the server
    ''' unchanged, and nothing here checks that startdate comes first.
    ''' </summary>
    Public Function GetRSRVendor(ByVal id As Guid, ByVal startdate As Date, ByVal enddate As Date) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRSRDatasetEntity Implements IVendorManagementProxyService.GetRSRVendor
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRSRDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRSRDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' Four arguments reach the server in this order: session, id, startdate and
                ' enddate.
                result = client.GetRSRVendor(sessionId, id, startdate, enddate)
            End Using

        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                ' The repeat keeps the same id and date range, so only the session differs from
                ' the first attempt.
                result = GetRSRVendor(id, startdate, enddate)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetRSRVendor(id, startdate, enddate)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Fetches chains for shortDc as an editable ChainsDatasetEntity. The overload without
    ''' arguments further down returns ChainsDatasetReadOnlyEntity from GetChainsReadOnly.
    ''' </summary>
    Public Function GetVendorChains(ByVal shortDc As String) As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetEntity Implements IVendorManagementProxyService.GetVendorChains
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                result = client.GetVendorChains(sessionId, shortDc)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)

            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                ' The recursive repeat resolves to this shortDc overload because it passes an
                ' argument.
                result = GetVendorChains(shortDc)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetVendorChains(shortDc)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Fetches wholesalers for shortDc. GetWholesalers, which takes no arguments, returns the
    ''' read-only wholesaler list instead.
    ''' </summary>
    Public Function GetWholesaler(ByVal shortDc As String) As TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalersDatasetEntity Implements IVendorManagementProxyService.GetWholesaler
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalersDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalersDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                result = client.GetWholesaler(sessionId, shortDc)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)

            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                ' shortDc is passed into the repeat unchanged after Authenticate.
                result = GetWholesaler(shortDc)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetWholesaler(shortDc)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Sends entity to the server and returns the entity the server sends back, not the one passed
    ''' in. Unlike the read methods, saves carry the session inside the entity, and they check
    ''' _workitem for Nothing before reading it.
    ''' </summary>
    Public Function SaveGroupTraining(ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.GroupTrainingDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.GroupTrainingDatasetEntity Implements IVendorManagementProxyService.SaveGroupTraining
        'using block will Dispose the client object

        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.GroupTrainingDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.GroupTrainingDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If Not (_workitem Is Nothing) Then ' Shared Business Rule for online/offline host
                    If _workitem.Items.Contains("SessionID") Then
                        sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                        ' entity.SessionID is overwritten only when it differs from the work
                        ' item's session. Without a SessionID item, or without a work item, the
                        ' entity keeps whatever session it already carries. The caller's object is
                        ' changed in place.
                        If Not entity.SessionID.Equals(sessionId) Then
                            entity.SessionID = sessionId
                        End If
                    End If
                End If
                ' The entity is the only argument, so the server takes the session from
                ' entity.SessionID.
                result = client.SaveGroupTraining(entity)
            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' After Authenticate, the entity is stamped with the new session, or with the
                ' default Guid when no SessionID item remains. The recursive call then stamps it
                ' again before sending.
                entity.SessionID = sessionId
                result = SaveGroupTraining(entity)

            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    ' Retry sends the same entity object, already stamped with the session,
                    ' through a fresh call.
                    result = SaveGroupTraining(entity)
                Else
                    CloseApplication()
                End If

            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Saves owners for shortDc. shortDc goes first and the entity second, and the session travels
    ''' only inside the entity.
    ''' </summary>
    Public Function SaveOwners(ByVal shortDc As String, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetEntity Implements IVendorManagementProxyService.SaveOwners
        'using block will Dispose the client object

        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If Not (_workitem Is Nothing) Then ' Shared Business Rule for online/offline host
                    If _workitem.Items.Contains("SessionID") Then
                        sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                        If Not entity.SessionID.Equals(sessionId) Then
                            entity.SessionID = sessionId
                        End If
                    End If
                End If
                ' The returned dataset replaces the empty starting value. The entity passed in
                ' keeps the stamped SessionID afterwards.
                result = client.SaveOwners(shortDc, entity)
            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                entity.SessionID = sessionId
                ' The repeat passes the same shortDc with the re-stamped entity.
                result = SaveOwners(shortDc, entity)

            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = SaveOwners(shortDc, entity)
                Else
                    CloseApplication()
                End If

            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Saves a price survey entity and returns what the server sends back. The session goes in
    ''' entity.SessionID, set from the work item as in the other saves.
    ''' </summary>
    Public Function SavePriceSurvey(ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity Implements IVendorManagementProxyService.SavePriceSurvey
        'using block will Dispose the client object

        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If Not (_workitem Is Nothing) Then ' Shared Business Rule for online/offline host
                    If _workitem.Items.Contains("SessionID") Then
                        sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                        If Not entity.SessionID.Equals(sessionId) Then
                            entity.SessionID = sessionId
                        End If
                    End If
                End If
                ' Only the entity is sent, so a stale SessionID inside it would be used if the
                ' work item held no SessionID item.
                result = client.SavePriceSurvey(entity)
            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                entity.SessionID = sessionId
                ' After re-authentication, the entity carries the refreshed session into the
                ' recursive call.
                result = SavePriceSurvey(entity)

            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = SavePriceSurvey(entity)
                Else
                    CloseApplication()
                End If

            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Saves entity as vendor id. The id is sent beside the entity rather than taken from it, so
    ''' both reach the server as given.
    ''' </summary>
    Public Function SaveVendor(ByVal id As Guid, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity Implements IVendorManagementProxyService.SaveVendor
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity()

        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If Not (_workitem Is Nothing) Then ' Shared Business Rule for online/offline host
                    If _workitem.Items.Contains("SessionID") Then
                        sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                        If Not entity.SessionID.Equals(sessionId) Then
                            entity.SessionID = sessionId
                        End If
                    End If
                End If
                ' id goes first and entity second; the session travels only inside the entity.
                result = client.SaveVendor(id, entity)
            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                entity.SessionID = sessionId
                ' The repeat keeps id and the same entity object, now stamped with the new
                ' session.
                result = SaveVendor(id, entity)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = SaveVendor(id, entity)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Saves RSR data for vendor id and the date range. Every argument is passed again unchanged on
    ''' re-authentication and Retry; only entity.SessionID is replaced.
    ''' </summary>
    Public Function SaveRSRVendor(ByVal id As Guid, ByVal startdate As Date, ByVal enddate As Date, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRSRDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRSRDatasetEntity Implements IVendorManagementProxyService.SaveRSRVendor
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRSRDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRSRDatasetEntity()

        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If Not (_workitem Is Nothing) Then ' Shared Business Rule for online/offline host
                    If _workitem.Items.Contains("SessionID") Then
                        sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                        If Not entity.SessionID.Equals(sessionId) Then
                            entity.SessionID = sessionId
                        End If
                    End If
                End If
                ' The date range is sent with the entity, matching the range GetRSRVendor was
                ' asked for only if the caller passes the same dates.
                result = client.SaveRSRVendor(id, startdate, enddate, entity)
            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                entity.SessionID = sessionId
                result = SaveRSRVendor(id, startdate, enddate, entity)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = SaveRSRVendor(id, startdate, enddate, entity)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Saves chains for shortDc and returns the server's dataset. The entity is stamped with the
    ''' work item's session first.
    ''' </summary>
    Public Function SaveVendorChains(ByVal shortDc As String, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetEntity Implements IVendorManagementProxyService.SaveVendorChains
        'using block will Dispose the client object

        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If Not (_workitem Is Nothing) Then ' Shared Business Rule for online/offline host
                    If _workitem.Items.Contains("SessionID") Then
                        sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                        If Not entity.SessionID.Equals(sessionId) Then
                            entity.SessionID = sessionId
                        End If
                    End If
                End If
                ' shortDc precedes the entity in the call, the same order as SaveOwners and
                ' SaveWholesaler.
                result = client.SaveVendorChains(shortDc, entity)
            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                entity.SessionID = sessionId
                ' Recovery re-stamps the entity and repeats with the same shortDc.
                result = SaveVendorChains(shortDc, entity)

            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = SaveVendorChains(shortDc, entity)
                Else
                    CloseApplication()
                End If

            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Saves wholesalers for shortDc and returns the server's dataset. The session rides inside the
    ''' entity.
    ''' </summary>
    Public Function SaveWholesaler(ByVal shortDc As String, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalersDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalersDatasetEntity Implements IVendorManagementProxyService.SaveWholesaler
        'using block will Dispose the client object

        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalersDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalersDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If Not (_workitem Is Nothing) Then ' Shared Business Rule for online/offline host
                    If _workitem.Items.Contains("SessionID") Then
                        sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                        If Not entity.SessionID.Equals(sessionId) Then
                            entity.SessionID = sessionId
                        End If
                    End If
                End If
                ' The stamped entity and shortDc are sent together through a fresh client.
                result = client.SaveWholesaler(shortDc, entity)
            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                entity.SessionID = sessionId
                ' The recursive repeat gets the entity already holding the post-Authenticate
                ' session.
                result = SaveWholesaler(shortDc, entity)

            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = SaveWholesaler(shortDc, entity)
                Else
                    CloseApplication()
                End If

            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Requests a VendorDatasetEntity from the service's GetNewVendor operation, with the session
    ''' as its only input.
    ''' </summary>
    Public Function GetNewVendor() As VendorDatasetEntity Implements IVendorManagementProxyService.GetNewVendor
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' The server's entity replaces the empty VendorDatasetEntity built above. Callers
                ' get the server's version even though both have the same type.
                result = client.GetNewVendor(sessionId)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                result = GetNewVendor()
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetNewVendor()
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Runs a vendor search with eleven string criteria, all passed through unchanged and in the
    ''' same order after the session, including StatusAsOfDate as text and sortorder. No criterion
    ''' is validated, trimmed or converted here.
    ''' </summary>
    Public Function GetVendorSearchExpanded(ByVal ffVendorID As String, ByVal storeName As String, ByVal city As String, ByVal zipCode As String, ByVal foodStampID As String, ByVal vendorStatusCodes As String, ByVal StatusAsOfDate As String, ByVal localAgencyID As String, ByVal ownerID As String, ByVal chainID As String, ByVal sortorder As String) As VendorSearchDatasetEntity Implements IVendorManagementProxyService.GetVendorSearchExpanded
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorSearchDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.VendorSearchDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' The argument order must match the service client's signature exactly. All the
                ' criteria are Strings, so a misplaced one would still compile.
                result = client.GetVendorSearchExpanded(sessionId, ffVendorID, storeName, city, zipCode, foodStampID, vendorStatusCodes, StatusAsOfDate, localAgencyID, ownerID, chainID, sortorder)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)

            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                ' The repeat passes the same eleven criteria, so a search interrupted by an
                ' expired session runs again unchanged after login.
                result = GetVendorSearchExpanded(ffVendorID, storeName, city, zipCode, foodStampID, vendorStatusCodes, StatusAsOfDate, localAgencyID, ownerID, chainID, sortorder)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetVendorSearchExpanded(ffVendorID, storeName, city, zipCode, foodStampID, vendorStatusCodes, StatusAsOfDate, localAgencyID, ownerID, chainID, sortorder)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Overload without shortDc. It calls GetOwnersReadOnly and returns OwnerDatasetReadOnlyEntity,
    ''' and its recursive repeats call this same overload.
    ''' </summary>
    Public Function GetOwners() As OwnerDatasetReadOnlyEntity Implements IVendorManagementProxyService.GetOwners
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetReadOnlyEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetReadOnlyEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' The service operation name differs from this method's name, so the two GetOwners
                ' overloads reach different server operations.
                result = client.GetOwnersReadOnly(sessionId)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                ' With no arguments, GetOwners() resolves to this read-only overload, not the
                ' shortDc one.
                result = GetOwners()
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetOwners()
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Overload without shortDc. It calls GetChainsReadOnly and returns ChainsDatasetReadOnlyEntity
    ''' instead of the editable chains dataset.
    ''' </summary>
    Public Function GetVendorChains() As ChainsDatasetReadOnlyEntity Implements IVendorManagementProxyService.GetVendorChains
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetReadOnlyEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetReadOnlyEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' The session is the only argument sent to GetChainsReadOnly.
                result = client.GetChainsReadOnly(sessionId)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                result = GetVendorChains()
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetVendorChains()
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Returns the read-only wholesaler list through GetWholesalersReadOnly. The session is the
    ''' only input.
    ''' </summary>
    Public Function GetWholesalers() As WholesalerDatasetReadOnlyEntity Implements IVendorManagementProxyService.GetWholesalers
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalerDatasetReadOnlyEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalerDatasetReadOnlyEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' The read-only entity replaces the empty one built above when the call succeeds.
                result = client.GetWholesalersReadOnly(sessionId)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                result = GetWholesalers()
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetWholesalers()
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function


    ''' <summary>
    ''' Fetches the read-only list of all vendors. GetVendorIsValid builds on it, so a failure here
    ''' is handled by these steps before GetVendorIsValid sees any data.
    ''' </summary>
    Public Function GetAllVendorReadOnly() As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorReadOnlyDatasetEntity Implements IVendorManagementProxyService.GetAllVendorReadOnly
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorReadOnlyDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.VendorReadOnlyDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' The whole list comes back in one response, with no paging or filter argument.
                result = client.GetAllVendorReadOnly(sessionId)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                result = GetAllVendorReadOnly()
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetAllVendorReadOnly()
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' rangeBegin is a nullable Date passed through as it is, so Nothing reaches the service client
    ''' unchanged, as do both code strings.
    ''' </summary>
    Public Function GetAllVendorOversights(ByVal buyTestCode As String, _
                                           ByVal auditCode As String, _
                                           ByVal rangeBegin As Date?) As VendorOversightEntity _
                                                                      Implements IVendorManagementProxyService.GetAllVendorOversights
        Dim result As VendorOversightEntity = New VendorOversightEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' Session first, then buyTestCode, auditCode and rangeBegin, in the order the
                ' service client declares them.
                result = client.GetAllVendorOversights(sessionId, _
                                                       buyTestCode, _
                                                       auditCode, _
                                                       rangeBegin)
            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                ' The repeat keeps the same codes and range after Authenticate.
                result = GetAllVendorOversights(buyTestCode, _
                                                auditCode, _
                                                rangeBegin)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetAllVendorOversights(buyTestCode, _
                                                    auditCode, _
                                                    rangeBegin)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Fetches date-based alerts using four code-type strings and a nullable sanctionThreshold. All
    ''' of them are passed through unchanged, including a Nothing threshold.
    ''' </summary>
    Public Function VendorDateAlerts(ByVal feedbackCodeType As String, ByVal investigationCodeType As String, ByVal milestoneCodeType As String, ByVal trainingCodeType As String, ByVal sanctionThreshold As Integer?) As VendorOversightEntity Implements IVendorManagementProxyService.VendorDateAlerts
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOversightEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOversightEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' The alert data comes back as a VendorOversightEntity, the same type
                ' GetAllVendorOversights and VendorStatusAlerts return.
                result = client.VendorDateAlerts(sessionId, feedbackCodeType, investigationCodeType, milestoneCodeType, trainingCodeType, sanctionThreshold)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                ' Every filter value is repeated as given, so the alert query after re-login
                ' matches the first attempt.
                result = VendorDateAlerts(feedbackCodeType, investigationCodeType, milestoneCodeType, trainingCodeType, sanctionThreshold)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = VendorDateAlerts(feedbackCodeType, investigationCodeType, milestoneCodeType, trainingCodeType, sanctionThreshold)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Fetches status alerts for the two pending codes and two nullable day counts. Nothing is
    ''' checked here, so negative or Nothing counts go to the server as they are.
    ''' </summary>
    Public Function VendorStatusAlerts(ByVal pendingAppCode As String, ByVal pendingCode As String, ByVal daysFromPendingChange As Integer?, ByVal daysTillExpiration As Integer?) As VendorOversightEntity Implements IVendorManagementProxyService.VendorStatusAlerts
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOversightEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOversightEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' Session first, then the two codes, then daysFromPendingChange and
                ' daysTillExpiration.
                result = client.VendorStatusAlerts(sessionId, pendingAppCode, pendingCode, daysFromPendingChange, daysTillExpiration)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                result = VendorStatusAlerts(pendingAppCode, pendingCode, daysFromPendingChange, daysTillExpiration)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = VendorStatusAlerts(pendingAppCode, pendingCode, daysFromPendingChange, daysTillExpiration)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Fetches redemption data by an optional vendorID and a transactionNumber. A Nothing vendorID
    ''' is passed on as Nothing, not replaced by a default Guid.
    ''' </summary>
    Public Function GetFIRedemption(ByVal vendorID As Guid?, ByVal transactionNumber As String) As TALMEBEX.Services.VendorManagement.BusinessObjects.FIEBTRedemptionDataSetEntity Implements IVendorManagementProxyService.GetFIRedemption

        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.FIEBTRedemptionDataSetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.FIEBTRedemptionDataSetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' vendorID keeps its nullable type all the way into the service call.
                result = client.GetFIRedemption(sessionId, vendorID, transactionNumber)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                result = GetFIRedemption(vendorID, transactionNumber)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetFIRedemption(vendorID, transactionNumber)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Declared to return Object although it builds a VendorParticipantRatioDatasetEntity, so
    ''' callers receive the entity typed as Object. The five zip codes are passed in order and
    ''' unchecked.
    ''' </summary>
    Public Function GetVendorParticipantRatios(ByVal zipCode1 As String, ByVal zipCode2 As String, ByVal zipCode3 As String, ByVal zipCode4 As String, ByVal zipCode5 As String) As Object Implements IVendorManagementProxyService.GetVendorParticipantRatios

        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorParticipantRatioDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.VendorParticipantRatioDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' The client's typed result is stored in the local of entity type and only widened
                ' to Object on return.
                result = client.GetVendorParticipantRatios(sessionId, zipCode1, zipCode2, zipCode3, zipCode4, zipCode5)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                result = GetVendorParticipantRatios(zipCode1, zipCode2, zipCode3, zipCode4, zipCode5)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetVendorParticipantRatios(zipCode1, zipCode2, zipCode3, zipCode4, zipCode5)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function


    ''' <summary>
    ''' Returns the store name of the vendor whose FFVendorID matches ffVendorID, ignoring letter
    ''' case, or an empty string when none matches. It downloads the whole read-only vendor list on
    ''' every call and scans it here.
    ''' </summary>
    Public Function GetVendorIsValid(ByVal ffVendorID As String) As String Implements IVendorManagementProxyService.GetVendorIsValid
        ' GetAllVendorReadOnly brings its own recovery, so an expired session or a lost connection
        ' is handled there before this loop runs.
        Dim allVendors As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorReadOnlyDatasetEntity = Me.GetAllVendorReadOnly

        Dim resultStoreName As String = String.Empty

        For Each vendor As VendorReadOnly In allVendors.VendorReadOnlyList
            ' Both sides are upper-cased with the current culture before comparing, so ab12
            ' matches AB12. The loop does not stop at the first hit, so if several vendors match,
            ' the last one's store name is returned. An ffVendorID of Nothing throws
            ' NullReferenceException at the first comparison.
            If vendor.FFVendorID.ToString.ToUpper = ffVendorID.ToUpper Then
                resultStoreName = vendor.StoreName
            End If
        Next

        Return resultStoreName
    End Function

    ''' <summary>
    ''' Saves entity under fiNumber, which is a String here although GetFI takes an Integer number.
    ''' The session is stamped into the entity as in the other saves.
    ''' </summary>
    Public Function SaveFI(ByVal fiNumber As String, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.FIDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.FIDatasetEntity Implements IVendorManagementProxyService.SaveFI
        'using block will Dispose the client object

        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.FIDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.FIDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If Not (_workitem Is Nothing) Then ' Shared Business Rule for online/offline host
                    If _workitem.Items.Contains("SessionID") Then
                        sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                        If Not entity.SessionID.Equals(sessionId) Then
                            entity.SessionID = sessionId
                        End If
                    End If
                End If
                ' fiNumber goes first and the stamped entity second; the server's returned dataset
                ' becomes the result.
                result = client.SaveFI(fiNumber, entity)
            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                entity.SessionID = sessionId
                ' The repeat passes fiNumber unchanged with the entity re-stamped after
                ' Authenticate.
                result = SaveFI(fiNumber, entity)

            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = SaveFI(fiNumber, entity)
                Else
                    CloseApplication()
                End If

            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Fetches price survey data for one detail product within one peer group. Both ids are sent
    ''' after the session, in that order.
    ''' </summary>
    Public Function GetVendorDetailProductPeerGroup(ByVal detailProductID As Guid, ByVal peerGroupID As Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity Implements IVendorManagementProxyService.GetVendorDetailProductPeerGroup
        Dim result As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity = New TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity()
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                Dim sessionId As Guid
                If _workitem.Items.Contains("SessionID") Then
                    sessionId = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' Swapping detailProductID and peerGroupID would still compile, since both are
                ' Guids, so the order must follow the client signature.
                result = client.GetVendorDetailProductPeerGroup(sessionId, detailProductID, peerGroupID)

            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                result = GetVendorDetailProductPeerGroup(detailProductID, peerGroupID)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    result = GetVendorDetailProductPeerGroup(detailProductID, peerGroupID)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Searches ARFD4 records for vendor VendID, card CardNr and the date range.
    ''' </summary>
    Public Function SearchARFD4(ByVal VendID As System.Guid, ByVal CardNr As Decimal, ByVal StartDate As Date, ByVal EndDate As Date) As ARFD4SearchDatasetEntity Implements IVendorManagementProxyService.SearchARFD4
        Dim result As New ARFD4SearchDatasetEntity
        ' sessionID is declared outside the Using block, unlike in the other methods, but each
        ' call, including each recursive repeat, fills it again from the work item.
        Dim sessionID As Guid
        Try
            Using client As New VendorManagementServiceClient(_endPoint)
                If _workitem.Items.Contains("SessionID") Then
                    sessionID = CType(_workitem.Items.Get("SessionID"), Guid)
                End If
                ' CardNr is a Decimal and is passed through unchanged, with no rounding or range
                ' check here. The dates go along as given.
                result = client.SearchARFD4(sessionID, VendID, CardNr, StartDate, EndDate)
            End Using
        Catch ex As ServiceModel.FaultException(Of TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException)
            If ex.Message.Equals("Session does not exist", StringComparison.CurrentCultureIgnoreCase) Then
                _workitem.RootWorkItem.Items.Add(True, "SetForLoginAgain")
                _workitem.Services.Get(Of IAuthenticationService)(True).Authenticate()
                ' The repeat sends the same vendor, card and dates under the refreshed session.
                result = SearchARFD4(VendID, CardNr, StartDate, EndDate)
            Else
                ReThrowException(ex)
            End If
        Catch ex As System.ServiceModel.FaultException
            ReThrowException(ex)
        Catch ex As System.Exception
            Dim reThrowResult As MsgBoxResult = ReThrowException(ex)
            If Not reThrowResult.Equals(Nothing) Then
                If reThrowResult.Equals(MsgBoxResult.Retry) Then
                    ' Retry repeats the search with identical arguments through a new client.
                    result = SearchARFD4(VendID, CardNr, StartDate, EndDate)
                Else
                    CloseApplication()
                End If
            End If
        End Try
        Return result

    End Function
#Region " IDisposable Support "
    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' The fields hold no client or channel between calls, since every method disposes or
        ' aborts its own. Dispose only records that it ran.
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' SuppressFinalize tells the runtime not to call a finalizer for this object once Dispose
        ' has run.
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
End Namespace
