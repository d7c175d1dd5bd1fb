
''' <summary>
''' VendorInvestAction is a data contract record with no logic of its own. Every accessor stores
''' or returns its field unchanged, so any rule on codes, dates or IDs has to be kept by whoever
''' fills it. The Name and the two-part Namespace literal join into one string ending in
''' "VendorManagement.BusinessObjects". That string must match the service's contract exactly,
''' or the DataContractSerializer will not map the element to this type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="VendorInvestAction", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagemen"& _ 
    "t.BusinessObjects")>  _
Public Class VendorInvestAction
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' No DataMember here sets Order, so members go on the wire in ordinal name order, after
    ''' any members the base class contributes. Renaming a property changes both its element
    ''' name and its position in the message.
    ''' </summary>
    Private ActionCdField As String

    ''' <summary>
    ''' ActualEndDt is nullable while StartDt and ExpectedEndDt are not, so only the actual end
    ''' can be sent as nil. No ordering among the three dates is checked here; an end before the
    ''' start passes through.
    ''' </summary>
    Private ActualEndDtField As System.Nullable(Of Date)

    ''' <summary>
    ''' DataMember defaults to IsRequired False and the serializer runs no constructor. A
    ''' non-nullable Date missing from an incoming message therefore stays at Date.MinValue
    ''' instead of raising an error.
    ''' </summary>
    Private ExpectedEndDtField As Date

    Private IDField As System.Guid

    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    Private RefFSDtField As System.Nullable(Of Date)

    ''' <summary>
    ''' SASanctionsIn has three states. EmitDefaultValue defaults to True, so Nothing is written
    ''' as a nil element and stays distinct from False.
    ''' </summary>
    Private SASanctionsInField As System.Nullable(Of Boolean)

    Private StartDtField As Date

    ''' <summary>
    ''' TicklerIn is a plain Boolean, so an absent element and an explicit False read back the
    ''' same.
    ''' </summary>
    Private TicklerInField As Boolean

    Private VIAct_IDField As System.Guid

    '''<summary>
    '''Gets or sets the ActionCd value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ActionCd() As String
        Get
            ' The stored value is returned as is: a Nothing code stays Nothing, and no
            ' trimming or case change is applied.
            Return Me.ActionCdField
        End Get
        Set
            ' The setter accepts any value, including Nothing and an empty string, with no
            ' validation and no change notification. On the wire Nothing goes out as nil and
            ' an empty string as an empty element, so the two stay different.
            Me.ActionCdField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ActualEndDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ActualEndDt() As System.Nullable(Of Date)
        Get
            Return Me.ActualEndDtField
        End Get
        Set
            Me.ActualEndDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ExpectedEndDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ExpectedEndDt() As Date
        Get
            Return Me.ExpectedEndDtField
        End Get
        Set
            Me.ExpectedEndDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As System.Guid
        Get
            Return Me.IDField
        End Get
        Set
            Me.IDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the InsertDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertDt() As Date
        Get
            Return Me.InsertDtField
        End Get
        Set
            Me.InsertDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the InsertStfpID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me.InsertStfpIDField
        End Get
        Set
            Me.InsertStfpIDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the RefFSDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RefFSDt() As System.Nullable(Of Date)
        Get
            Return Me.RefFSDtField
        End Get
        Set
            Me.RefFSDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the SASanctionsIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SASanctionsIn() As System.Nullable(Of Boolean)
        Get
            Return Me.SASanctionsInField
        End Get
        Set
            Me.SASanctionsInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the StartDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property StartDt() As Date
        Get
            Return Me.StartDtField
        End Get
        Set
            Me.StartDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the TicklerIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TicklerIn() As Boolean
        Get
            Return Me.TicklerInField
        End Get
        Set
            Me.TicklerInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the VIAct_ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VIAct_ID() As System.Guid
        Get
            Return Me.VIAct_IDField
        End Get
        Set
            Me.VIAct_IDField = value
        End Set
    End Property
End Class

''' <summary>
''' VendorInvestFI follows the same contract rules as VendorInvestAction. The namespace literal
''' is split across two lines only for length, and the joined value has nothing inserted at the
''' seam.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="VendorInvestFI", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagemen"& _ 
    "t.BusinessObjects")>  _
Public Class VendorInvestFI
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' ARFD4_ID is the only optional reference in this record; a Nothing value is sent as a nil
    ''' element.
    ''' </summary>
    Private ARFD4_IDField As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' Comments has no length limit here. The binding's reader quotas decide how long a
    ''' received string may be.
    ''' </summary>
    Private CommentsField As String

    ''' <summary>
    ''' ExpectedRedemptionAmt is a non-nullable Decimal, so an absent amount reads as 0 and
    ''' cannot be told apart from a real zero. Decimal keeps base-10 amounts exact: 0.10 added
    ''' three times is exactly 0.30.
    ''' </summary>
    Private ExpectedRedemptionAmtField As Decimal

    Private IDField As System.Guid

    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    ''' <summary>
    ''' OutcomeCd is a free string, and no list of allowed codes is enforced here.
    ''' </summary>
    Private OutcomeCdField As String

    ''' <summary>
    ''' TransactionNr is a String, so leading zeros survive: "00123" and "123" are different
    ''' values.
    ''' </summary>
    Private TransactionNrField As String

    Private VIAct_IDField As System.Guid

    '''<summary>
    '''Gets or sets the ARFD4_ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ARFD4_ID() As System.Nullable(Of System.Guid)
        Get
            Return Me.ARFD4_IDField
        End Get
        Set
            Me.ARFD4_IDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the Comments value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Comments() As String
        Get
            ' The text is returned exactly as stored, with no trimming or encoding applied.
            Return Me.CommentsField
        End Get
        Set
            Me.CommentsField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ExpectedRedemptionAmt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ExpectedRedemptionAmt() As Decimal
        Get
            Return Me.ExpectedRedemptionAmtField
        End Get
        Set
            Me.ExpectedRedemptionAmtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As System.Guid
        Get
            Return Me.IDField
        End Get
        Set
            Me.IDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the InsertDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertDt() As Date
        Get
            Return Me.InsertDtField
        End Get
        Set
            Me.InsertDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the InsertStfpID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me.InsertStfpIDField
        End Get
        Set
            Me.InsertStfpIDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the OutcomeCd value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OutcomeCd() As String
        Get
            Return Me.OutcomeCdField
        End Get
        Set
            Me.OutcomeCdField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the TransactionNr value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TransactionNr() As String
        Get
            Return Me.TransactionNrField
        End Get
        Set
            Me.TransactionNrField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the VIAct_ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VIAct_ID() As System.Guid
        Get
            Return Me.VIAct_IDField
        End Get
        Set
            Me.VIAct_IDField = value
        End Set
    End Property
End Class

''' <summary>
''' VendorInvestFood holds counts and a shelf price. Nothing here checks that the counts agree
''' with one another.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="VendorInvestFood", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagemen"& _ 
    "t.BusinessObjects")>  _
Public Class VendorInvestFood
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' The quantities are Nullable(Of Short), range -32768 to 32767, and nothing here rejects a
    ''' negative count. Under VB's default integer checks, CShort(40000) raises an
    ''' OverflowException. VB nullable arithmetic on these fields gives Nothing when any operand
    ''' is Nothing, so 10 + 5 - Nothing is Nothing. Adding two Shorts stays Short, so 30000 +
    ''' 5000 overflows.
    ''' </summary>
    Private BeginQtyField As System.Nullable(Of Short)

    ''' <summary>
    ''' DP_ID has no null state, but because IsRequired is False, a message without it still
    ''' deserializes without error.
    ''' </summary>
    Private DP_IDField As System.Guid

    Private EndQtyField As System.Nullable(Of Short)

    Private IDField As System.Guid

    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    Private InvoiceQtyField As System.Nullable(Of Short)

    ''' <summary>
    ''' ShelfPriceAmt is a nullable Decimal, so a missing price is Nothing rather than 0.
    ''' </summary>
    Private ShelfPriceAmtField As System.Nullable(Of Decimal)

    ''' <summary>
    ''' SoldQty and WICSoldQty are stored independently; nothing here keeps WICSoldQty at or
    ''' below SoldQty.
    ''' </summary>
    Private SoldQtyField As System.Nullable(Of Short)

    Private VIAct_IDField As System.Guid

    Private WICSoldQtyField As System.Nullable(Of Short)

    '''<summary>
    '''Gets or sets the BeginQty value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BeginQty() As System.Nullable(Of Short)
        Get
            Return Me.BeginQtyField
        End Get
        Set
            ' The setter neither clamps the count nor compares it with EndQty or InvoiceQty.
            Me.BeginQtyField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the DP_ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DP_ID() As System.Guid
        Get
            Return Me.DP_IDField
        End Get
        Set
            Me.DP_IDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the EndQty value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EndQty() As System.Nullable(Of Short)
        Get
            Return Me.EndQtyField
        End Get
        Set
            Me.EndQtyField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As System.Guid
        Get
            Return Me.IDField
        End Get
        Set
            Me.IDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the InsertDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertDt() As Date
        Get
            Return Me.InsertDtField
        End Get
        Set
            Me.InsertDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the InsertStfpID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me.InsertStfpIDField
        End Get
        Set
            Me.InsertStfpIDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the InvoiceQty value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InvoiceQty() As System.Nullable(Of Short)
        Get
            Return Me.InvoiceQtyField
        End Get
        Set
            Me.InvoiceQtyField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ShelfPriceAmt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ShelfPriceAmt() As System.Nullable(Of Decimal)
        Get
            Return Me.ShelfPriceAmtField
        End Get
        Set
            Me.ShelfPriceAmtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the SoldQty value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SoldQty() As System.Nullable(Of Short)
        Get
            Return Me.SoldQtyField
        End Get
        Set
            Me.SoldQtyField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the VIAct_ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VIAct_ID() As System.Guid
        Get
            Return Me.VIAct_IDField
        End Get
        Set
            Me.VIAct_IDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the WICSoldQty value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property WICSoldQty() As System.Nullable(Of Short)
        Get
            Return Me.WICSoldQtyField
        End Get
        Set
            Me.WICSoldQtyField = value
        End Set
    End Property
End Class

''' <summary>
''' VendorInvestAppeal is a plain data contract with the same Name and Namespace matching rule
''' as the other records in this namespace.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="VendorInvestAppeal", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagemen"& _ 
    "t.BusinessObjects")>  _
Public Class VendorInvestAppeal
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' AppealDt, InsertDt and ModifyDt have no null state. A record sent without one of them
    ''' carries Date.MinValue in its place.
    ''' </summary>
    Private AppealDtField As Date

    Private CommentField As String

    Private IDField As System.Guid

    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    ''' <summary>
    ''' ModifyDt and ModifyStfpID are plain values. A record that was never modified cannot show
    ''' that through a nil here.
    ''' </summary>
    Private ModifyDtField As Date

    Private ModifyStfpIDField As System.Guid

    Private OutcomeCdField As String

    ''' <summary>
    ''' TypeCd and OutcomeCd are unchecked strings. Comparisons on them are case-sensitive
    ''' unless the caller chooses otherwise.
    ''' </summary>
    Private TypeCdField As String

    ''' <summary>
    ''' VInv_ID and VStat_ID are both optional. Nothing here requires exactly one of them, so
    ''' both Nothing and both set pass through unchanged.
    ''' </summary>
    Private VInv_IDField As System.Nullable(Of System.Guid)

    Private VStat_IDField As System.Nullable(Of System.Guid)

    '''<summary>
    '''Gets or sets the AppealDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AppealDt() As Date
        Get
            Return Me.AppealDtField
        End Get
        Set
            Me.AppealDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the Comment value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Comment() As String
        Get
            Return Me.CommentField
        End Get
        Set
            Me.CommentField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As System.Guid
        Get
            Return Me.IDField
        End Get
        Set
            Me.IDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the InsertDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertDt() As Date
        Get
            Return Me.InsertDtField
        End Get
        Set
            Me.InsertDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the InsertStfpID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me.InsertStfpIDField
        End Get
        Set
            Me.InsertStfpIDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ModifyDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ModifyDt() As Date
        Get
            Return Me.ModifyDtField
        End Get
        Set
            Me.ModifyDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ModifyStfpID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ModifyStfpID() As System.Guid
        Get
            Return Me.ModifyStfpIDField
        End Get
        Set
            Me.ModifyStfpIDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the OutcomeCd value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OutcomeCd() As String
        Get
            Return Me.OutcomeCdField
        End Get
        Set
            Me.OutcomeCdField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the TypeCd value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TypeCd() As String
        Get
            Return Me.TypeCdField
        End Get
        Set
            Me.TypeCdField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the VInv_ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VInv_ID() As System.Nullable(Of System.Guid)
        Get
            Return Me.VInv_IDField
        End Get
        Set
            Me.VInv_IDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the VStat_ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VStat_ID() As System.Nullable(Of System.Guid)
        Get
            Return Me.VStat_IDField
        End Get
        Set
            Me.VStat_IDField = value
        End Set
    End Property
End Class

''' <summary>
''' VendorMonthlySales holds one amount per Vend_ID and CountMonth. Nothing here prevents two
''' records with the same pair.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="VendorMonthlySales", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagemen"& _ 
    "t.BusinessObjects")>  _
Public Class VendorMonthlySales
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' CountMonth is a full Date, and nothing truncates it to a month, so two values in the
    ''' same month but on different days compare unequal. Its Kind also travels with it. Utc is
    ''' written with a Z suffix, Local with the sending machine's offset, and Unspecified with
    ''' neither. A Local value converted in another zone can therefore shift across a month
    ''' boundary.
    ''' </summary>
    Private CountMonthField As Date

    Private IDField As System.Guid

    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    ''' <summary>
    ''' RedemptionAmt of Nothing means no amount was sent, which differs from a reported 0.
    ''' </summary>
    Private RedemptionAmtField As System.Nullable(Of Decimal)

    Private Vend_IDField As System.Guid

    '''<summary>
    '''Gets or sets the CountMonth value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CountMonth() As Date
        Get
            Return Me.CountMonthField
        End Get
        Set
            ' The setter keeps the day, the time and the Kind exactly as given.
            Me.CountMonthField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As System.Guid
        Get
            Return Me.IDField
        End Get
        Set
            Me.IDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the InsertDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertDt() As Date
        Get
            Return Me.InsertDtField
        End Get
        Set
            Me.InsertDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the InsertStfpID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me.InsertStfpIDField
        End Get
        Set
            Me.InsertStfpIDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the RedemptionAmt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RedemptionAmt() As System.Nullable(Of Decimal)
        Get
            Return Me.RedemptionAmtField
        End Get
        Set
            Me.RedemptionAmtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the Vend_ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Vend_ID() As System.Guid
        Get
            Return Me.Vend_IDField
        End Get
        Set
            Me.Vend_IDField = value
        End Set
    End Property
End Class

''' <summary>
''' VendorOperations gathers banking, licensing, scanner and weekly-hours details in one record.
''' None of the related members are checked against one another here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="VendorOperations", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagemen"& _ 
    "t.BusinessObjects")>  _
Public Class VendorOperations
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' The ACH account and routing numbers are Strings, so leading zeros survive and no
    ''' arithmetic can alter them. They are carried as plain text elements in the message, and
    ''' any protection depends on the binding's security settings.
    ''' </summary>
    Private ACHAccountNumberField As String

    Private ACHAcctTypeCdField As String

    Private ACHBankNameField As String

    Private ACHDataCdField As String

    ''' <summary>
    ''' ACHIn is independent of the ACH detail fields. Nothing here clears them when it is False
    ''' or requires them when it is True.
    ''' </summary>
    Private ACHInField As Boolean

    Private ACHRoutingNumberField As String

    ''' <summary>
    ''' APLTypeCd, ECRSystemCd, ScannersCd, ScansWICFoodsCd, RetailCategoryCd and TipStoreTypeCd
    ''' are free strings. Any list of valid codes lies outside this record.
    ''' </summary>
    Private APLTypeCdField As String

    ''' <summary>
    ''' AcquiringInstitutionID and ForwardInstitutionID are both optional and unrelated here;
    ''' either may be Nothing on its own.
    ''' </summary>
    Private AcquiringInstitutionIDField As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' AllDayIn does not override the per-day members here. Both can be set at once, so readers
    ''' must decide which one wins.
    ''' </summary>
    Private AllDayInField As Boolean

    ''' <summary>
    ''' BusinessYearStartDt and BusinessYearEndDt are optional and unordered: one may be sent
    ''' without the other, and an end before the start is accepted.
    ''' </summary>
    Private BusinessYearEndDtField As System.Nullable(Of Date)

    Private BusinessYearStartDtField As System.Nullable(Of Date)

    Private ContractorNmField As String

    ''' <summary>
    ''' EBTLanesNr is a nullable Byte, range 0 to 255, and goes on the wire as an unsignedByte.
    ''' An incoming 256 or a negative value fails deserialization of the whole message, and
    ''' CByte(300) raises an OverflowException.
    ''' </summary>
    Private EBTLanesNrField As System.Nullable(Of Byte)

    Private ECRSystemCdField As String

    Private FoodDeliveryMethodCdField As String

    ''' <summary>
    ''' FoodStampID and LicenseNr are Strings, so leading zeros and letters are kept exactly as
    ''' given.
    ''' </summary>
    Private FoodStampIDField As String

    Private ForwardInstitutionIDField As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' Each weekday uses three members: a Boolean In flag, a BeginTime and an EndTime. The
    ''' times are full Date values, so a date part always travels with the time, and comparing
    ''' two times also compares their dates. Nothing requires BeginTime before EndTime, or
    ''' requires the times to be Nothing when the flag is False.
    ''' </summary>
    Private FridayBeginTimeField As System.Nullable(Of Date)

    Private FridayEndTimeField As System.Nullable(Of Date)

    ''' <summary>
    ''' The In flags are plain Booleans, so a day missing from the message reads as False, the
    ''' same as a closed day.
    ''' </summary>
    Private FridayInField As Boolean

    Private IDField As System.Guid

    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    Private LicenseNrField As String

    ''' <summary>
    ''' MobileVendorIn, OnlineVendorIn, PriceSurveyPrintIn, Version4In and the OOO flags are
    ''' tri-state. In an If test VB treats Nothing as False, which hides the difference. Use
    ''' HasValue where "not recorded" must stay distinct from "no".
    ''' </summary>
    Private MobileVendorInField As System.Nullable(Of Boolean)

    ''' <summary>
    ''' ModifyDt and ModifyStfpID have no null state, unlike the optional members around them.
    ''' </summary>
    Private ModifyDtField As Date

    Private ModifyStfpIDField As System.Guid

    Private MondayBeginTimeField As System.Nullable(Of Date)

    Private MondayEndTimeField As System.Nullable(Of Date)

    Private MondayInField As Boolean

    Private OOOCashierInField As System.Nullable(Of Boolean)

    Private OOODeliveryInField As System.Nullable(Of Boolean)

    Private OOOInStoreInField As System.Nullable(Of Boolean)

    Private OOOInternetInField As System.Nullable(Of Boolean)

    Private OnlineVendorInField As System.Nullable(Of Boolean)

    Private PriceSurveyPrintInField As System.Nullable(Of Boolean)

    ''' <summary>
    ''' RecordedDt is required by type only; an absent element leaves Date.MinValue.
    ''' </summary>
    Private RecordedDtField As Date

    Private RetailCategoryCdField As String

    Private SaturdayBeginTimeField As System.Nullable(Of Date)

    Private SaturdayEndTimeField As System.Nullable(Of Date)

    Private SaturdayInField As Boolean

    Private ScannersCdField As String

    Private ScansWICFoodsCdField As String

    ''' <summary>
    ''' StateAbbreviation has no length or format check.
    ''' </summary>
    Private StateAbbreviationField As String

    Private SundayBeginTimeField As System.Nullable(Of Date)

    Private SundayEndTimeField As System.Nullable(Of Date)

    Private SundayInField As Boolean

    Private ThursdayBeginTimeField As System.Nullable(Of Date)

    Private ThursdayEndTimeField As System.Nullable(Of Date)

    Private ThursdayInField As Boolean

    ''' <summary>
    ''' TimeZone is a free string and is not applied to any of the day times. Each time keeps
    ''' its own Date Kind when it is serialized.
    ''' </summary>
    Private TimeZoneField As String

    Private TipStoreTypeCdField As String

    Private TuesdayBeginTimeField As System.Nullable(Of Date)

    Private TuesdayEndTimeField As System.Nullable(Of Date)

    Private TuesdayInField As Boolean

    Private Vend_IDField As System.Guid

    Private Version4InField As System.Nullable(Of Boolean)

    Private WednesdayBeginTimeField As System.Nullable(Of Date)

    Private WednesdayEndTimeField As System.Nullable(Of Date)

    Private WednesdayInField As Boolean

    '''<summary>
    '''Gets or sets the ACHAccountNumber value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ACHAccountNumber() As String
        Get
            Return Me.ACHAccountNumberField
        End Get
        Set
            ' The account number is stored exactly as given, with no masking or format check.
            Me.ACHAccountNumberField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ACHAcctTypeCd value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ACHAcctTypeCd() As String
        Get
            Return Me.ACHAcctTypeCdField
        End Get
        Set
            Me.ACHAcctTypeCdField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ACHBankName value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ACHBankName() As String
        Get
            Return Me.ACHBankNameField
        End Get
        Set
            Me.ACHBankNameField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ACHDataCd value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ACHDataCd() As String
        Get
            Return Me.ACHDataCdField
        End Get
        Set
            Me.ACHDataCdField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ACHIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ACHIn() As Boolean
        Get
            Return Me.ACHInField
        End Get
        Set
            Me.ACHInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ACHRoutingNumber value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ACHRoutingNumber() As String
        Get
            Return Me.ACHRoutingNumberField
        End Get
        Set
            Me.ACHRoutingNumberField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the APLTypeCd value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property APLTypeCd() As String
        Get
            Return Me.APLTypeCdField
        End Get
        Set
            Me.APLTypeCdField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the AcquiringInstitutionID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AcquiringInstitutionID() As System.Nullable(Of System.Guid)
        Get
            Return Me.AcquiringInstitutionIDField
        End Get
        Set
            Me.AcquiringInstitutionIDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the AllDayIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AllDayIn() As Boolean
        Get
            Return Me.AllDayInField
        End Get
        Set
            Me.AllDayInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the BusinessYearEndDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BusinessYearEndDt() As System.Nullable(Of Date)
        Get
            Return Me.BusinessYearEndDtField
        End Get
        Set
            Me.BusinessYearEndDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the BusinessYearStartDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BusinessYearStartDt() As System.Nullable(Of Date)
        Get
            Return Me.BusinessYearStartDtField
        End Get
        Set
            Me.BusinessYearStartDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ContractorNm value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ContractorNm() As String
        Get
            Return Me.ContractorNmField
        End Get
        Set
            Me.ContractorNmField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the EBTLanesNr value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EBTLanesNr() As System.Nullable(Of Byte)
        Get
            Return Me.EBTLanesNrField
        End Get
        Set
            ' The setter does not clamp the value; the Byte type alone limits it to 0 to 255.
            Me.EBTLanesNrField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ECRSystemCd value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ECRSystemCd() As String
        Get
            Return Me.ECRSystemCdField
        End Get
        Set
            Me.ECRSystemCdField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the FoodDeliveryMethodCd value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FoodDeliveryMethodCd() As String
        Get
            Return Me.FoodDeliveryMethodCdField
        End Get
        Set
            Me.FoodDeliveryMethodCdField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the FoodStampID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FoodStampID() As String
        Get
            Return Me.FoodStampIDField
        End Get
        Set
            Me.FoodStampIDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ForwardInstitutionID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ForwardInstitutionID() As System.Nullable(Of System.Guid)
        Get
            Return Me.ForwardInstitutionIDField
        End Get
        Set
            Me.ForwardInstitutionIDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the FridayBeginTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FridayBeginTime() As System.Nullable(Of Date)
        Get
            Return Me.FridayBeginTimeField
        End Get
        Set
            ' Nothing here compares this time with FridayEndTime or FridayIn.
            Me.FridayBeginTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the FridayEndTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FridayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.FridayEndTimeField
        End Get
        Set
            Me.FridayEndTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the FridayIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FridayIn() As Boolean
        Get
            Return Me.FridayInField
        End Get
        Set
            Me.FridayInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As System.Guid
        Get
            Return Me.IDField
        End Get
        Set
            Me.IDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the InsertDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertDt() As Date
        Get
            Return Me.InsertDtField
        End Get
        Set
            Me.InsertDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the InsertStfpID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me.InsertStfpIDField
        End Get
        Set
            Me.InsertStfpIDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the LicenseNr value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LicenseNr() As String
        Get
            Return Me.LicenseNrField
        End Get
        Set
            Me.LicenseNrField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the MobileVendorIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MobileVendorIn() As System.Nullable(Of Boolean)
        Get
            Return Me.MobileVendorInField
        End Get
        Set
            Me.MobileVendorInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ModifyDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ModifyDt() As Date
        Get
            Return Me.ModifyDtField
        End Get
        Set
            Me.ModifyDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ModifyStfpID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ModifyStfpID() As System.Guid
        Get
            Return Me.ModifyStfpIDField
        End Get
        Set
            Me.ModifyStfpIDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the MondayBeginTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MondayBeginTime() As System.Nullable(Of Date)
        Get
            Return Me.MondayBeginTimeField
        End Get
        Set
            Me.MondayBeginTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the MondayEndTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MondayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.MondayEndTimeField
        End Get
        Set
            Me.MondayEndTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the MondayIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MondayIn() As Boolean
        Get
            Return Me.MondayInField
        End Get
        Set
            Me.MondayInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the OOOCashierIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OOOCashierIn() As System.Nullable(Of Boolean)
        Get
            Return Me.OOOCashierInField
        End Get
        Set
            Me.OOOCashierInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the OOODeliveryIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OOODeliveryIn() As System.Nullable(Of Boolean)
        Get
            Return Me.OOODeliveryInField
        End Get
        Set
            Me.OOODeliveryInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the OOOInStoreIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OOOInStoreIn() As System.Nullable(Of Boolean)
        Get
            Return Me.OOOInStoreInField
        End Get
        Set
            Me.OOOInStoreInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the OOOInternetIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OOOInternetIn() As System.Nullable(Of Boolean)
        Get
            Return Me.OOOInternetInField
        End Get
        Set
            Me.OOOInternetInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the OnlineVendorIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OnlineVendorIn() As System.Nullable(Of Boolean)
        Get
            Return Me.OnlineVendorInField
        End Get
        Set
            Me.OnlineVendorInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the PriceSurveyPrintIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PriceSurveyPrintIn() As System.Nullable(Of Boolean)
        Get
            Return Me.PriceSurveyPrintInField
        End Get
        Set
            Me.PriceSurveyPrintInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the RecordedDt value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RecordedDt() As Date
        Get
            Return Me.RecordedDtField
        End Get
        Set
            ' The setter keeps the Kind of the Date, which decides how it is written: with a
            ' Z, with an offset, or with neither.
            Me.RecordedDtField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the RetailCategoryCd value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RetailCategoryCd() As String
        Get
            Return Me.RetailCategoryCdField
        End Get
        Set
            Me.RetailCategoryCdField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the SaturdayBeginTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SaturdayBeginTime() As System.Nullable(Of Date)
        Get
            Return Me.SaturdayBeginTimeField
        End Get
        Set
            Me.SaturdayBeginTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the SaturdayEndTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SaturdayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.SaturdayEndTimeField
        End Get
        Set
            Me.SaturdayEndTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the SaturdayIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SaturdayIn() As Boolean
        Get
            Return Me.SaturdayInField
        End Get
        Set
            Me.SaturdayInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ScannersCd value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ScannersCd() As String
        Get
            Return Me.ScannersCdField
        End Get
        Set
            Me.ScannersCdField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ScansWICFoodsCd value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ScansWICFoodsCd() As String
        Get
            Return Me.ScansWICFoodsCdField
        End Get
        Set
            Me.ScansWICFoodsCdField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the StateAbbreviation value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property StateAbbreviation() As String
        Get
            Return Me.StateAbbreviationField
        End Get
        Set
            Me.StateAbbreviationField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the SundayBeginTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SundayBeginTime() As System.Nullable(Of Date)
        Get
            Return Me.SundayBeginTimeField
        End Get
        Set
            Me.SundayBeginTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the SundayEndTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SundayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.SundayEndTimeField
        End Get
        Set
            Me.SundayEndTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the SundayIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SundayIn() As Boolean
        Get
            Return Me.SundayInField
        End Get
        Set
            Me.SundayInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ThursdayBeginTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ThursdayBeginTime() As System.Nullable(Of Date)
        Get
            Return Me.ThursdayBeginTimeField
        End Get
        Set
            Me.ThursdayBeginTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ThursdayEndTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ThursdayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.ThursdayEndTimeField
        End Get
        Set
            Me.ThursdayEndTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ThursdayIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ThursdayIn() As Boolean
        Get
            Return Me.ThursdayInField
        End Get
        Set
            Me.ThursdayInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the TimeZone value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TimeZone() As String
        Get
            Return Me.TimeZoneField
        End Get
        Set
            Me.TimeZoneField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the TipStoreTypeCd value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TipStoreTypeCd() As String
        Get
            Return Me.TipStoreTypeCdField
        End Get
        Set
            Me.TipStoreTypeCdField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the TuesdayBeginTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TuesdayBeginTime() As System.Nullable(Of Date)
        Get
            Return Me.TuesdayBeginTimeField
        End Get
        Set
            Me.TuesdayBeginTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the TuesdayEndTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TuesdayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.TuesdayEndTimeField
        End Get
        Set
            Me.TuesdayEndTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the TuesdayIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TuesdayIn() As Boolean
        Get
            Return Me.TuesdayInField
        End Get
        Set
            Me.TuesdayInField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the Vend_ID value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Vend_ID() As System.Guid
        Get
            Return Me.Vend_IDField
        End Get
        Set
            Me.Vend_IDField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the Version4In value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Version4In() As System.Nullable(Of Boolean)
        Get
            Return Me.Version4InField
        End Get
        Set
            Me.Version4InField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the WednesdayBeginTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property WednesdayBeginTime() As System.Nullable(Of Date)
        Get
            Return Me.WednesdayBeginTimeField
        End Get
        Set
            Me.WednesdayBeginTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the WednesdayEndTime value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property WednesdayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.WednesdayEndTimeField
        End Get
        Set
            Me.WednesdayEndTimeField = value
        End Set
    End Property

    '''<summary>
    '''Gets or sets the WednesdayIn value.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property WednesdayIn() As Boolean
        Get
            Return Me.WednesdayInField
        End Get
        Set
            Me.WednesdayInField = value
        End Set
    End Property
End Class
