' Holds a PriceSurvey header as a data contract: name, status, type code, a print flag, an
' optional due date, the SL_ID key and audit stamps. It also carries two pairs of arrays, current
' and deleted, for SurveyResult and for SurveyVendor. Each SurveyResult in turn carries its own
' pair of SurveyResultsDetail arrays, so one PriceSurvey can send a three-level object graph in a
' single message. The properties only store and return references, and nothing here keeps an
' element out of both arrays of a pair.
Imports System.Runtime.Serialization


<DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), DataContract(Name:="PriceSurvey", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> Public Class PriceSurvey
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' DueDt is nullable, so Nothing means no due date, while InsertDt and ModifyDt are plain Dates
    ''' that read Date.MinValue when unset.
    ''' </summary>
    Private DueDtField As Nullable(Of Date)
    Private IDField As Guid
    Private InsertDtField As Date
    Private InsertStfpIDField As Guid
    Private ModifyDtField As Date
    Private ModifyStfpIDField As Guid
    Private NameField As String
    ''' <summary>
    ''' PrintIn is a plain Boolean and defaults to False when it is not sent.
    ''' </summary>
    Private PrintInField As Boolean
    ''' <summary>
    ''' SL_ID is a non-nullable Guid and reads Guid.Empty when unset.
    ''' </summary>
    Private SL_IDField As Guid
    ''' <summary>
    ''' Status and TypeCd are free strings with no checks, so any allowed values must be enforced by
    ''' the caller.
    ''' </summary>
    Private StatusField As String
    ''' <summary>
    ''' The array setters store the caller's array by reference, so changing it afterwards changes
    ''' what this object serializes. An array that is absent from the message stays Nothing, not
    ''' empty.
    ''' </summary>
    Private SurveyResultDeletedListField() As SurveyResult
    Private SurveyResultListField() As SurveyResult
    Private SurveyVendorDeletedListField() As SurveyVendor
    Private SurveyVendorListField() As SurveyVendor
    Private TypeCdField As String

    <DataMember()>
    Public Property DueDt() As Nullable(Of Date)
        Get
            Return DueDtField
        End Get
        Set(value As Nullable(Of Date))
            DueDtField = value
        End Set
    End Property

    <DataMember()>
    Public Property ID() As Guid
        Get
            Return IDField
        End Get
        Set(value As Guid)
            IDField = value
        End Set
    End Property

    <DataMember()>
    Public Property InsertDt() As Date
        Get
            Return InsertDtField
        End Get
        Set(value As Date)
            InsertDtField = value
        End Set
    End Property

    <DataMember()>
    Public Property InsertStfpID() As Guid
        Get
            Return InsertStfpIDField
        End Get
        Set(value As Guid)
            InsertStfpIDField = value
        End Set
    End Property

    <DataMember()>
    Public Property ModifyDt() As Date
        Get
            Return ModifyDtField
        End Get
        Set(value As Date)
            ModifyDtField = value
        End Set
    End Property

    <DataMember()>
    Public Property ModifyStfpID() As Guid
        Get
            Return ModifyStfpIDField
        End Get
        Set(value As Guid)
            ModifyStfpIDField = value
        End Set
    End Property

    <DataMember()>
    Public Property Name() As String
        Get
            Return NameField
        End Get
        Set(value As String)
            NameField = value
        End Set
    End Property

    <DataMember()>
    Public Property PrintIn() As Boolean
        Get
            Return PrintInField
        End Get
        Set(value As Boolean)
            PrintInField = value
        End Set
    End Property

    <DataMember()>
    Public Property SL_ID() As Guid
        Get
            Return SL_IDField
        End Get
        Set(value As Guid)
            SL_IDField = value
        End Set
    End Property

    <DataMember()>
    Public Property Status() As String
        Get
            Return StatusField
        End Get
        Set(value As String)
            StatusField = value
        End Set
    End Property

    ''' <summary>
    ''' Deleted and current lists are separate members, so a change that should add or remove an
    ''' element has to update the right list.
    ''' </summary>
    <DataMember()>
    Public Property SurveyResultDeletedList() As SurveyResult()
        Get
            Return SurveyResultDeletedListField
        End Get
        Set(value As SurveyResult())
            SurveyResultDeletedListField = value
        End Set
    End Property

    <DataMember()>
    Public Property SurveyResultList() As SurveyResult()
        Get
            Return SurveyResultListField
        End Get
        Set(value As SurveyResult())
            SurveyResultListField = value
        End Set
    End Property

    <DataMember()>
    Public Property SurveyVendorDeletedList() As SurveyVendor()
        Get
            Return SurveyVendorDeletedListField
        End Get
        Set(value As SurveyVendor())
            SurveyVendorDeletedListField = value
        End Set
    End Property

    <DataMember()>
    Public Property SurveyVendorList() As SurveyVendor()
        Get
            Return SurveyVendorListField
        End Get
        Set(value As SurveyVendor())
            SurveyVendorListField = value
        End Set
    End Property

    <DataMember()>
    Public Property TypeCd() As String
        Get
            Return TypeCdField
        End Get
        Set(value As String)
            TypeCdField = value
        End Set
    End Property

End Class
