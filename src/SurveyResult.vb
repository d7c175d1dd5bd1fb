' Holds one SurveyResult as a data contract: its own ID, the PS_ID key, a processing date, audit
' stamps and two arrays of SurveyResultsDetail, one current and one deleted. PriceSurvey carries
' arrays of this type, so a SurveyResult is serialized inside that larger graph. Every property is
' a plain field pass-through, and the serializer orders members by ordinal name.
Imports System.Runtime.Serialization


<DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), DataContract(Name:="SurveyResult", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> Public Class SurveyResult
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    Private IDField As Guid
    Private InsertDtField As Date
    Private InsertStfpIDField As Guid
    Private ModifyDtField As Date
    Private ModifyStfpIDField As Guid
    ''' <summary>
    ''' PS_ID is a plain Guid, so a missing key reads Guid.Empty, and nothing here checks that it
    ''' matches the enclosing PriceSurvey's ID.
    ''' </summary>
    Private PS_IDField As Guid
    ''' <summary>
    ''' ProcessDt is not nullable, so an unprocessed result carries Date.MinValue rather than
    ''' Nothing.
    ''' </summary>
    Private ProcessDtField As Date
    ''' <summary>
    ''' The setters keep the given array reference without copying it. Either list is Nothing when
    ''' absent, so check for Nothing before looping.
    ''' </summary>
    Private SurveyResultsDetailDeletedListField() As SurveyResultsDetail
    Private SurveyResultsDetailListField() As SurveyResultsDetail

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
    Public Property PS_ID() As Guid
        Get
            Return PS_IDField
        End Get
        Set(value As Guid)
            PS_IDField = value
        End Set
    End Property

    <DataMember()>
    Public Property ProcessDt() As Date
        Get
            Return ProcessDtField
        End Get
        Set(value As Date)
            ProcessDtField = value
        End Set
    End Property

    ''' <summary>
    ''' The deleted list sorts before the plain list in ordinal order, so
    ''' SurveyResultsDetailDeletedList is written first.
    ''' </summary>
    <DataMember()>
    Public Property SurveyResultsDetailDeletedList() As SurveyResultsDetail()
        Get
            Return SurveyResultsDetailDeletedListField
        End Get
        Set(value As SurveyResultsDetail())
            SurveyResultsDetailDeletedListField = value
        End Set
    End Property

    <DataMember()>
    Public Property SurveyResultsDetailList() As SurveyResultsDetail()
        Get
            Return SurveyResultsDetailListField
        End Get
        Set(value As SurveyResultsDetail())
            SurveyResultsDetailListField = value
        End Set
    End Property

End Class
