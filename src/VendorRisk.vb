''' <summary>
''' Holds one risk record linking a vendor, through Vend_ID, to another Guid in VRT_ID, together
''' with an effective date, an end date and an optional VInv_ID. It is a WCF data contract that
''' DataContractSerializer writes under the name and namespace below, and every property only reads
''' or writes its own field. No member relates the dates to each other or checks any Guid.
''' </summary>
<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="VendorRisk", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement" & _
    ".BusinessObjects")> _
Public Class VendorRisk
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject
    
    ''' <summary>
    ''' EffectiveDt and EndDt are both non-nullable, so a range cannot be left open by setting EndDt
    ''' to Nothing. A missing element yields the DateTime default. The setters do not check that
    ''' EndDt is not earlier than EffectiveDt.
    ''' </summary>
    Private EffectiveDtField As System.DateTime
    
    ''' <summary>
    ''' Comparing two DateTime values compares their Ticks and ignores Kind. A UTC value and a local
    ''' value with the same ticks therefore compare as equal.
    ''' </summary>
    Private EndDtField As System.DateTime
    
    Private IDField As System.Guid
    
    Private InsertDtField As System.DateTime
    
    Private InsertStfpIDField As System.Guid
    
    Private ModifyDtField As System.DateTime
    
    Private ModifyStfpIDField As System.Guid
    
    ''' <summary>
    ''' VInv_ID is the only nullable Guid in the class. It may be Nothing, while ID, VRT_ID and
    ''' Vend_ID always hold some Guid.
    ''' </summary>
    Private VInv_IDField As System.Nullable(Of System.Guid)
    
    Private VRT_IDField As System.Guid
    
    Private Vend_IDField As System.Guid
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property EffectiveDt() As System.DateTime
        Get
            Return Me.EffectiveDtField
        End Get
        Set
            Me.EffectiveDtField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property EndDt() As System.DateTime
        Get
            Return Me.EndDtField
        End Get
        Set
            Me.EndDtField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ID() As System.Guid
        Get
            Return Me.IDField
        End Get
        Set
            Me.IDField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property InsertDt() As System.DateTime
        Get
            Return Me.InsertDtField
        End Get
        Set
            Me.InsertDtField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me.InsertStfpIDField
        End Get
        Set
            Me.InsertStfpIDField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ModifyDt() As System.DateTime
        Get
            Return Me.ModifyDtField
        End Get
        Set
            Me.ModifyDtField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ModifyStfpID() As System.Guid
        Get
            Return Me.ModifyStfpIDField
        End Get
        Set
            Me.ModifyStfpIDField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property VInv_ID() As System.Nullable(Of System.Guid)
        Get
            Return Me.VInv_IDField
        End Get
        Set
            Me.VInv_IDField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property VRT_ID() As System.Guid
        Get
            Return Me.VRT_IDField
        End Get
        Set
            Me.VRT_IDField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Vend_ID() As System.Guid
        Get
            Return Me.Vend_IDField
        End Get
        Set
            Me.Vend_IDField = value
        End Set
    End Property
End Class
