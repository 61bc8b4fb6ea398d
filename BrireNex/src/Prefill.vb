Imports BrireNex.BELLERA
Imports System.Net

''' <summary>
''' The three GUIDs below are the COM identity of this class, its interface and its events.
''' Registered COM clients find the class by them, so they must not change once clients exist.
''' </summary>
<ComClass(Prefill.ClassId, Prefill.InterfaceId, Prefill.EventsId)> _
Public Class Prefill
    Public Const ClassId As String = "401747f9-4632-411f-9327-7bf1ef9f00db"
    Public Const InterfaceId As String = "1b0076f3-c789-4ffa-bab0-b20012852a76"
    Public Const EventsId As String = "dbac00d3-93e7-4b14-8356-71ae84b32599"
    ''' <summary>
    ''' One service proxy is shared by all three lookups on this instance. Each lookup sets its own
    ''' timeout before calling.
    ''' </summary>
    Dim serv As PrefillServiceService = New PrefillServiceService
    ''' <summary>
    ''' Each result field holds the last lookup of its kind. The matching getters read it, so a
    ''' getter needs a prior successful call to setCIN, setDIN or setRSRN.
    ''' </summary>
    Dim rdto As CompanyBlockReturnWithEmailDDto
    Dim dinReturnDto As DIN3ReturnDto
    Dim refSRNReturnDto As RefundSrnReturnDDto

    Public Sub New()
        MyBase.New()
        ' This is process-wide. Every later HTTP request from the process sends its body with the
        ' headers instead of waiting for a 100 Continue reply.
        System.Net.ServicePointManager.Expect100Continue = False
    End Sub

    'Company Identification Number lookup
    Public Function setCIN(ByVal strCIN As String) As Boolean
        ' Timeout is in milliseconds: 10000000 ms is 10000 s, about 2.8 hours.
        serv.Timeout = 10000000
        ' The result replaces the previous company record even when the lookup finds nothing.
        rdto = serv.getCompanyDetailsNew(strCIN)
        ' An empty company name means not found. In VB, Nothing also compares equal to "" here.
        If rdto.strCompanyName = "" Then
            Return False
        Else
            Return True
        End If
    End Function

    'Director Identification Number lookup
    Public Function setDIN(ByVal strDIN As String) As Boolean
        serv.Timeout = 10000000
        dinReturnDto = serv.getDIN3Details(strDIN)
        ' An empty director name means not found.
        If dinReturnDto.strName = "" Then
            Return False
        Else
            Return True
        End If
    End Function
    'SRN Data
    Public Function setRSRN(ByVal strSRN As String, ByVal strReason As String) As Boolean
        serv.Timeout = 10000000
        refSRNReturnDto = serv.getRefundSRNDetails(strSRN, strReason)
        ' A status of 1 means failure. Any other status counts as success.
        If refSRNReturnDto.IStatus = 1 Then
            Return False
        Else
            Return True
        End If
    End Function


    'Company Data
    Public Function getName() As String
        Dim strCompanyName As String
        strCompanyName = rdto.strCompanyName
        Return strCompanyName
    End Function


    Public Function getAddress() As String
        Dim strCompanyAddressDetails As String
        strCompanyAddressDetails = rdto.strCompanyAddressDetails
        Return strCompanyAddressDetails

    End Function

    Public Function getEmail() As String
        Dim strEmail As String
        strEmail = rdto.strEmail
        Return strEmail
    End Function

    Public Function getGovernmentOrNot() As String
        Dim strGovernmentOrNot As String
        strGovernmentOrNot = rdto.strGovernmentOrNot
        Return strGovernmentOrNot
    End Function

    Public Function getPhone() As String
        Dim strPhone As String
        strPhone = rdto.strPhone
        Return strPhone
    End Function

    Public Function getPublicOrPrivate() As String
        Dim strPublicOrPrivate As String
        strPublicOrPrivate = rdto.strPublicOrPrivate
        Return strPublicOrPrivate
    End Function

    Public Function getROCCode() As String
        Dim strROCCode As String
        strROCCode = rdto.strROCCode
        Return strROCCode
    End Function

    Public Function getState() As String
        Dim strState As String
        strState = rdto.strState
        Return strState
    End Function

    Public Function getSubCategory() As String
        Dim strSubCategory As String
        strSubCategory = rdto.strSubCategory
        Return strSubCategory
    End Function

    Public Function getIncDate() As String
        Dim strIncorporationDate As String
        strIncorporationDate = rdto.strIncorporationDate
        Return strIncorporationDate
    End Function

    'Din Data
    Public Function getDName() As String
        Dim strName As String
        strName = dinReturnDto.strName
        Return strName
    End Function

    Public Function getDFathName() As String
        Dim strFatherName As String
        strFatherName = dinReturnDto.strFatherName
        Return strFatherName
    End Function


    Public Function getDdob() As String
        Dim dob As String
        dob = dinReturnDto.dob
        Return dob
    End Function


    Public Function getDInTaxPAN() As String
        Dim strPAN As String
        strPAN = dinReturnDto.strPAN
        Return strPAN
    End Function

    Public Function getDNationality() As String
        Dim strNationality As String
        strNationality = dinReturnDto.strNationality
        Return strNationality
    End Function


    ''' <summary>
    ''' Always returns an empty string, whatever the lookup returned.
    ''' </summary>
    Public Function getDPassportNo() As String
        Dim stri As String
        stri = ""
        Return stri
    End Function

    ''' <summary>
    ''' Always returns an empty string, whatever the lookup returned.
    ''' </summary>
    Public Function getDVoterIdCardNo() As String
        Dim stri As String
        stri = ""
        Return stri
    End Function


    Public Function getDAddress() As String
        Dim strAddress As String
        strAddress = dinReturnDto.strAddress
        Return strAddress
    End Function

    Public Function getDFName() As String
        Dim strFirstName As String
        strFirstName = dinReturnDto.strFirstName
        Return strFirstName
    End Function

    Public Function getDMName() As String
        Dim strMiddleName As String
        strMiddleName = dinReturnDto.strMiddleName
        Return strMiddleName
    End Function

    Public Function getDLName() As String
        Dim strLastName As String
        strLastName = dinReturnDto.strLastName
        Return strLastName
    End Function

    'SRN Data

    Public Function getServiceDesc() As String
        Dim strServiceDesc As String
        strServiceDesc = refSRNReturnDto.strServiceDesc
        Return strServiceDesc
    End Function

    Public Function getDateOfFiling() As String
        Dim DDateOfFiling As String
        DDateOfFiling = refSRNReturnDto.DDateOfFiling
        Return DDateOfFiling
    End Function

    Public Function getModeOfPayment() As String
        Dim strModeOfPayment As String
        strModeOfPayment = refSRNReturnDto.strModeOfPayment
        Return strModeOfPayment
    End Function

    Public Function getDateOfDeposit() As String
        Dim DDateOfDeposit As String
        DDateOfDeposit = refSRNReturnDto.DDateOfDeposit
        Return DDateOfDeposit
    End Function

    Public Function getTotalAmtOfFees() As String
        Dim FTotalAmtOfFees As String
        ' This is the only getter that converts its field to text.
        FTotalAmtOfFees = CStr(refSRNReturnDto.FTotalAmtOfFees)
        Return FTotalAmtOfFees
    End Function

    Public Function getStatusOfSRN() As String
        Dim strStatusOfSRN As String
        strStatusOfSRN = refSRNReturnDto.strStatusOfSRN
        Return strStatusOfSRN
    End Function

    Public Function getDateofStatus() As String
        Dim DDateofStatus As String
        DDateofStatus = refSRNReturnDto.DDateofStatus
        Return DDateofStatus
    End Function

End Class
