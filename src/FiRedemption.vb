' Carries one redemption record, a card number, an amount and a date, between service and client
' through the data contract serializer, adding these three members to whatever the
' WICBusinessObject base contributes. Each property only stores and returns its backing field, so
' no validation or conversion happens here.
Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="FiRedemption", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class FiRedemption
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    Private CardNrField As String

    ''' <summary>
    ''' Nullable, so an absent amount stays distinct from a real zero; Decimal keeps currency values
    ''' exact, so 0.10 plus 0.20 is exactly 0.30.
    ''' </summary>
    Private RedemptionAmtField As System.Nullable(Of Decimal)

    ''' <summary>
    ''' DateTimeOffset keeps the sender's UTC offset along with the time, so the same moment comes
    ''' through the round trip unchanged.
    ''' </summary>
    Private RedemptionDtField As System.Nullable(Of System.DateTimeOffset)

    '''<summary>
    '''CardNr
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CardNr() As String
        Get
            Return Me.CardNrField
        End Get
        Set(value As String)
            Me.CardNrField = value
        End Set
    End Property

    '''<summary>
    '''RedemptionAmt
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RedemptionAmt() As System.Nullable(Of Decimal)
        Get
            Return Me.RedemptionAmtField
        End Get
        Set(value As System.Nullable(Of Decimal))
            Me.RedemptionAmtField = value
        End Set
    End Property

    '''<summary>
    '''RedemptionDt
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RedemptionDt() As System.Nullable(Of System.DateTimeOffset)
        Get
            Return Me.RedemptionDtField
        End Get
        Set(value As System.Nullable(Of System.DateTimeOffset))
            Me.RedemptionDtField = value
        End Set
    End Property
End Class
