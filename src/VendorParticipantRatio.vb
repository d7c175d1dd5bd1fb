' Carries participant counts by category for a ZIP code, together with vendor and participant
' totals and an optional sequence number, as a serializable contract over WICBusinessObject. Each
' count is stored and returned exactly as set. No ratio is computed here, so any derived figure
' must come from the caller.
Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="VendorParticipantRatio", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.Bu" & _
    "sinessObjects")> _
Public Class VendorParticipantRatio
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' A plain 32-bit count with no range check in the setter, so any Integer the sender supplies
    ''' is kept.
    ''' </summary>
    Private BreastFeedField As Integer

    Private ChildField As Integer

    Private InfantsField As Integer

    Private NonBreastFeedField As Integer

    Private PregnantField As Integer

    ''' <summary>
    ''' Nullable Byte, so a value, when present, is 0 to 255, and the field can also be sent as nil
    ''' when none was given.
    ''' </summary>
    Private SequenceNrField As System.Nullable(Of Byte)

    ''' <summary>
    ''' Stored independently of BreastFeed, Child, Infants, NonBreastFeed and Pregnant, since the
    ''' class never sums those. Category counts of 3, 4, 5, 1 and 2 do not force this to 15.
    ''' </summary>
    Private TotalParticipantsField As Integer

    ''' <summary>
    ''' The vendor total sits beside the participant total. A caller dividing TotalParticipants by
    ''' it must handle 0, because nothing here prevents it.
    ''' </summary>
    Private TotalVendorsField As Integer

    ''' <summary>
    ''' Kept as a string so a ZIP code such as 01234 keeps its leading zero, which a numeric type
    ''' would drop.
    ''' </summary>
    Private ZipCodeField As String

    '''<summary>
    '''BreastFeed
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property BreastFeed() As Integer
        Get
            Return Me.BreastFeedField
        End Get
        Set(value As Integer)
            Me.BreastFeedField = value
        End Set
    End Property

    '''<summary>
    '''Child
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Child() As Integer
        Get
            Return Me.ChildField
        End Get
        Set(value As Integer)
            Me.ChildField = value
        End Set
    End Property

    '''<summary>
    '''Infants
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Infants() As Integer
        Get
            Return Me.InfantsField
        End Get
        Set(value As Integer)
            Me.InfantsField = value
        End Set
    End Property

    '''<summary>
    '''NonBreastFeed
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property NonBreastFeed() As Integer
        Get
            Return Me.NonBreastFeedField
        End Get
        Set(value As Integer)
            Me.NonBreastFeedField = value
        End Set
    End Property

    '''<summary>
    '''Pregnant
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Pregnant() As Integer
        Get
            Return Me.PregnantField
        End Get
        Set(value As Integer)
            Me.PregnantField = value
        End Set
    End Property

    '''<summary>
    '''SequenceNr
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SequenceNr() As System.Nullable(Of Byte)
        Get
            Return Me.SequenceNrField
        End Get
        Set(value As System.Nullable(Of Byte))
            Me.SequenceNrField = value
        End Set
    End Property

    '''<summary>
    '''TotalParticipants
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TotalParticipants() As Integer
        Get
            Return Me.TotalParticipantsField
        End Get
        Set(value As Integer)
            Me.TotalParticipantsField = value
        End Set
    End Property

    '''<summary>
    '''TotalVendors
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TotalVendors() As Integer
        Get
            Return Me.TotalVendorsField
        End Get
        Set(value As Integer)
            Me.TotalVendorsField = value
        End Set
    End Property

    '''<summary>
    '''ZipCode
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ZipCode() As String
        Get
            Return Me.ZipCodeField
        End Get
        Set(value As String)
            Me.ZipCodeField = value
        End Set
    End Property
End Class
