' Defines the shared data-contract base for the vendor management business objects, holding two
' state flags, isChanged and isNew, and an extension-data slot. The type itself has no logic: the
' serializer builds it, sets the flags and extension data through the properties, and reads them
' back when writing. Its long KnownType list is what lets the serializer accept and emit the
' listed vendor, survey, training, investigation, wholesaler and ARF types wherever this type
' appears in a contract. Callers decide what the flags mean; nothing here sets, clears or checks
' them.
Imports TALMEBEX.Services.VendorManagement.BusinessObjects
Namespace Global.TALMEBEX.Services.Base.BusinessObjects
''' <summary>
''' Each KnownType entry adds one type to the set the DataContractSerializer may meet in place of
''' WICBusinessObject. When reading, the xsi:type on an element picks the class to build; a type
''' name absent from this set, and from any other known-type source, makes deserialization fail with
''' a SerializationException, and writing such an instance fails the same way. So a new type sent
''' through a WICBusinessObject member has to be listed here. The order of entries has no effect.
''' The contract name and namespace must match the other side exactly for elements to bind.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute(Name:="WICBusinessObject", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects"), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOversightCounts)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorStatusAlerts)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOperationsReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorStatusReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorChainReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ChainAddressReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ChainContactReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorChain)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ChainAddress)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ChainContact)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorList)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorAddressReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.FI)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.FIParticipantInfo)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.FIVendorInfo)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.TVendor)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.Training)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.TrainingContent)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.TrainingMethod)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOwnerReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerAddressReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerContactReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOwner)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerAddress)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerChainList)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerContact)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerVendorList)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorAddress)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ContainerPeerGroup)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ContainerPeerGroupReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.DetailProductPGReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.DetailProducts)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.PeerGroupVendor)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurvey)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.SurveyResult)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.SurveyResultsDetail)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.SurveyVendor)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.SurveyList)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.SurveyListDetail)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.SurveyProduct)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.Vendor)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ARF)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ARFD4)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ARFE2)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ARFD5)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.EventLogs)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.FoodWaiver)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ScannedDocument)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.Vendor798IncomeTracking)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorApplication)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ApplicationMilestone)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.LimitingCriteriaChecklist)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.SelectionCriteriaChecklist)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorIneligibleReason)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorContact)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorEducationalBuy)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.EducationalBuyChecklist)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.EducationalBuyTransaction)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorEventLog)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorFeedback)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorFeedbackAction)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorFeedbackViolation)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorInvestigation)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.CivilMoneyPenalty)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorInvestActivity)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ComplianceBuyChecklist)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorInvActViolation)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorInvestAction)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorInvestFI)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorInvestFood)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorInvestAppeal)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorMonthlySales)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOperations)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorPGFactors)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRisk)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRoutineMonitoring)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.RoutineMonitoringAction)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.RoutineMonitoringBuyTransaction)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.RoutineMonitoringChecklist)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.RoutineMonitoringViolation)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorSales)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorStatus)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorStatusAppeal)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorTermination)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorTraining)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VTrainingContent)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VTrainingMethod)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorViolationSummary)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorWholesaler)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.RSRVendor)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ClaimErrorFile)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorAdjustment)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ARFD5Adjustment)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorNoticeofChange)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalerReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalerAddressReadOnly)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.Wholesaler)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.FormulaVendorList)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.NonFormulaVendorList)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalerAddress)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalerContact)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.SearchVendorDataset)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.FiRedemption)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorParticipantRatio)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorPeerGroup)), _
 System.Runtime.Serialization.KnownType(GetType(Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDateAlerts))> _
Public Class WICBusinessObject
    Implements System.Runtime.Serialization.IExtensibleDataObject

    ''' <summary>
    ''' Populated through ExtensionData with any elements the incoming data holds that this contract
    ''' doesn't declare, and written out again on the next serialization, so those elements survive
    ''' a receive-then-send round trip through this object. An object built in code starts with
    ''' Nothing here, so nothing extra is sent for it.
    ''' </summary>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    ''' <summary>
    ''' Starts False in every instance built in code, since the constructor sets nothing, and stays
    ''' False after deserialization when the element is absent, because the DataMember isn't marked
    ''' required.
    ''' </summary>
    Private isChangedField As Boolean
    ''' <summary>
    ''' Independent of isChangedField: an object can be both new and changed, and no code here keeps
    ''' the two flags consistent with each other.
    ''' </summary>
    Private isNewField As Boolean

#Region "Constructors"
    ''' <summary>
    ''' Empty parameterless constructor. The DataContractSerializer doesn't run constructors when it
    ''' deserializes, so any setup added here would run only for objects created in code, never for
    ''' ones received from the service.
    ''' </summary>
    Public Sub New()
    End Sub
#End Region

#Region "Properties"
    ''' <summary>
    ''' Implements IExtensibleDataObject and carries no DataMember attribute, because the serializer
    ''' handles it through the interface rather than as a named element of the contract.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            ' Hands back whatever the serializer or a caller last stored, which is Nothing for
            ' objects built in code.
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            ' Set by the serializer while reading; assigning Nothing discards the unknown elements
            ' so they won't be sent on.
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' The wire name is taken verbatim from the property, lowercase first letter included; renaming
    ''' the property changes the element name and breaks binding with the other side unless a Name
    ''' is given on the attribute. With no Order set, the serializer writes these members
    ''' alphabetically, so isChanged precedes isNew, and derived contracts write their own members
    ''' after these base members.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property isChanged() As Boolean
        Get
            ' Plain read of the flag; nothing here updates it when other properties change, so it
            ' reflects only what the last setter or the incoming data stored.
            Return Me.isChangedField
        End Get
        Set(ByVal value As Boolean)
            ' Accepts any value without checks or change notification; DebuggerStepThrough on the
            ' class makes the debugger step over this setter rather than into it.
            Me.isChangedField = value
        End Set
    End Property

    ''' <summary>
    ''' Same wire rules as isChanged: the element name is exactly isNew, and a missing element
    ''' leaves the flag False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property isNew() As Boolean
        Get
            ' Returns the stored flag with no derivation; newness isn't inferred from any key or
            ' id.
            Return Me.isNewField
        End Get
        Set(ByVal value As Boolean)
            ' Stores the value unchecked; resetting it after a save, if that is wanted, is up to
            ' the caller.
            Me.isNewField = value
        End Set
    End Property
#End Region

End Class
End Namespace
