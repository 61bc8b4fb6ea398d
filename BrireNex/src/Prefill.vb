' Exposes company, director and refund-SRN lookups to COM clients through a shared web service
' proxy. Each set function calls the service, stores the returned DTO in its own field and reports
' whether a record was found. The get functions only read from the stored DTO, so a client must
' call the matching set function first. Until then the field is Nothing and its getters throw a
' NullReferenceException.
Imports BrireNex.BELLERA
Imports System.Net

''' <summary>
''' The three GUID constants identify the class, interface and events to COM, so changing them
''' breaks clients already registered against them.
''' </summary>
<ComClass(Prefill.ClassId, Prefill.InterfaceId, Prefill.EventsId)> _
Public Class Prefill
    Public Const ClassId As String = "401747f9-4632-411f-9327-7bf1ef9f00db"
    Public Const InterfaceId As String = "1b0076f3-c789-4ffa-bab0-b20012852a76"
    Public Const EventsId As String = "dbac00d3-93e7-4b14-8356-71ae84b32599"
    ''' <summary>
    ''' All three lookups share this one proxy instance, and each set call reassigns its Timeout
    ''' before calling.
    ''' </summary>
    Dim serv As PrefillServiceService = New PrefillServiceService
    ''' <summary>
    ''' Each set call replaces the previous result, so getters always reflect the latest lookup of
    ''' that kind, even a failed one.
    ''' </summary>
    Dim cinReturnDto As CompanyBlockReturnWithEmailDDto
    Dim dinReturnDto As DIN3ReturnDto
    Dim refSRNReturnDto As RefundSrnReturnDDto

    Public Sub New()
        MyBase.New()
        ' ServicePointManager settings are process-wide, so turning off the 100-Continue handshake
        ' here affects every HTTP connection in the host process.
        System.Net.ServicePointManager.Expect100Continue = False
    End Sub

    'Company Identification Number lookup
    Public Function setCIN(ByVal strCIN As String) As Boolean
        ' In milliseconds this is 10,000,000 / 3,600,000, about 2.8 hours before a call gives up.
        serv.Timeout = 10000000
        cinReturnDto = serv.getCompanyDetailsNew(strCIN)
        ' An empty company name means not found, yet the DTO is still kept. In VB a Nothing string
        ' also equals "", so a missing name returns False too.
        If cinReturnDto.strCompanyName = "" Then
            Return False
        Else
            Return True
        End If
    End Function

    'Director Identification Number lookup
    Public Function setDIN(ByVal strDIN As String) As Boolean
        serv.Timeout = 10000000
        dinReturnDto = serv.getDIN3Details(strDIN)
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
        ' The success test is inverted compared with the CIN and DIN lookups: IStatus 1 returns
        ' False, and any other value, including 0, returns True.
        If refSRNReturnDto.IStatus = 1 Then
            Return False
        Else
            Return True
        End If
    End Function


    'Company Data
    Public Function getName() As String
        Return cinReturnDto.strCompanyName
    End Function


    Public Function getAddress() As String
        Return cinReturnDto.strCompanyAddressDetails

    End Function

    Public Function getEmail() As String
        Return cinReturnDto.strEmail
    End Function

    Public Function getGovernmentOrNot() As String
        Return cinReturnDto.strGovernmentOrNot
    End Function

    Public Function getPhone() As String
        Return cinReturnDto.strPhone
    End Function

    Public Function getPublicOrPrivate() As String
        Return cinReturnDto.strPublicOrPrivate
    End Function

    Public Function getROCCode() As String
        Return cinReturnDto.strROCCode
    End Function

    Public Function getState() As String
        Return cinReturnDto.strState
    End Function

    Public Function getSubCategory() As String
        Return cinReturnDto.strSubCategory
    End Function

    Public Function getIncDate() As String
        Return cinReturnDto.strIncorporationDate
    End Function

    'Din Data
    Public Function getDName() As String
        Return dinReturnDto.strName
    End Function

    Public Function getDFathName() As String
        Return dinReturnDto.strFatherName
    End Function


    Public Function getDdob() As String
        Return dinReturnDto.dob
    End Function


    Public Function getDInTaxPAN() As String
        Return dinReturnDto.strPAN
    End Function

    Public Function getDNationality() As String
        Return dinReturnDto.strNationality
    End Function


    Public Function getDPassportNo() As String
        Return ""
    End Function

    Public Function getDVoterIdCardNo() As String
        Return ""
    End Function


    Public Function getDAddress() As String
        Return dinReturnDto.strAddress
    End Function

    Public Function getDFName() As String
        Return dinReturnDto.strFirstName
    End Function

    Public Function getDMName() As String
        Return dinReturnDto.strMiddleName
    End Function

    Public Function getDLName() As String
        Return dinReturnDto.strLastName
    End Function

    'SRN Data

    Public Function getServiceDesc() As String
        Return refSRNReturnDto.strServiceDesc
    End Function

    Public Function getDateOfFiling() As String
        Return refSRNReturnDto.DDateOfFiling
    End Function

    Public Function getModeOfPayment() As String
        Return refSRNReturnDto.strModeOfPayment
    End Function

    Public Function getDateOfDeposit() As String
        Return refSRNReturnDto.DDateOfDeposit
    End Function

    Public Function getTotalAmtOfFees() As String
        ' CStr formats the fee amount using the current culture, so the decimal separator can vary
        ' between machines.
        Return CStr(refSRNReturnDto.FTotalAmtOfFees)
    End Function

    Public Function getStatusOfSRN() As String
        Return refSRNReturnDto.strStatusOfSRN
    End Function

    Public Function getDateofStatus() As String
        Return refSRNReturnDto.DDateofStatus
    End Function

End Class
