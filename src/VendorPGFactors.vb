''' <summary>
''' Holds one set of values for a vendor, keyed by Vend_ID, as a WCF data contract that
''' DataContractSerializer writes under the name and namespace below. Each property only reads or
''' writes its own backing field. The base class is named by its full namespace instead of through
''' an Imports line, which has the same effect. NumOfRegisters, SqFootage and PG_ID may be Nothing.
''' The two flags, the dates and the other Guids always hold a value.
''' </summary>
<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="VendorPGFactors", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorM" & _
    "anagement.BusinessObjects")> _
Public Class VendorPGFactors
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject
    
    Private GeographicCdField As String
    
    Private IDField As System.Guid
    
    ''' <summary>
    ''' System.DateTime here is the same type as Date in the other classes. Only the spelling
    ''' differs.
    ''' </summary>
    Private InsertDtField As System.DateTime
    
    Private InsertStfpIDField As System.Guid
    
    Private ModifyDtField As System.DateTime
    
    Private ModifyStfpIDField As System.Guid
    
    ''' <summary>
    ''' NumOfRegisters is a Byte, so it ranges from 0 through 255. XML with 300 fails to
    ''' deserialize, and converting 300 in code throws OverflowException.
    ''' </summary>
    Private NumOfRegistersField As System.Nullable(Of Byte)
    
    Private PGStoreTypeCdField As String
    
    ''' <summary>
    ''' PG_ID is nullable while Vend_ID is not, so a record can exist with no PG_ID at all.
    ''' </summary>
    Private PG_IDField As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' PharmacyIn and WIC50Percent are plain Booleans, not nullable ones. A missing element
    ''' therefore reads back as False, and "not recorded" cannot be told apart from False.
    ''' </summary>
    Private PharmacyInField As Boolean
    
    Private RecordedDtField As System.DateTime
    
    ''' <summary>
    ''' SqFootage is a nullable Integer. Nothing and 0 are distinct values, and negative numbers are
    ''' not rejected.
    ''' </summary>
    Private SqFootageField As System.Nullable(Of Integer)
    
    Private StructureCdField As String
    
    Private Vend_IDField As System.Guid
    
    Private WIC50PercentField As Boolean
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property GeographicCd() As String
        Get
            Return Me.GeographicCdField
        End Get
        Set
            Me.GeographicCdField = value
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
            ' ModifyDt and ModifyStfpID are set only by whoever calls these setters. Nothing here
            ' updates them when another property changes.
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
    Public Property NumOfRegisters() As System.Nullable(Of Byte)
        Get
            Return Me.NumOfRegistersField
        End Get
        Set
            Me.NumOfRegistersField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PGStoreTypeCd() As String
        Get
            Return Me.PGStoreTypeCdField
        End Get
        Set
            Me.PGStoreTypeCdField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PG_ID() As System.Nullable(Of System.Guid)
        Get
            Return Me.PG_IDField
        End Get
        Set
            Me.PG_IDField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PharmacyIn() As Boolean
        Get
            Return Me.PharmacyInField
        End Get
        Set
            Me.PharmacyInField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RecordedDt() As System.DateTime
        Get
            Return Me.RecordedDtField
        End Get
        Set
            Me.RecordedDtField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SqFootage() As System.Nullable(Of Integer)
        Get
            Return Me.SqFootageField
        End Get
        Set
            Me.SqFootageField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StructureCd() As String
        Get
            Return Me.StructureCdField
        End Get
        Set
            Me.StructureCdField = value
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
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property WIC50Percent() As Boolean
        Get
            Return Me.WIC50PercentField
        End Get
        Set
            Me.WIC50PercentField = value
        End Set
    End Property
End Class
