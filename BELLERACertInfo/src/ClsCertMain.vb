' Loads a signing certificate and reads fields from it, through a COM-visible class. The
' certificate comes either from a PKCS#12 file with its password or from the current user's
' personal Windows store. InitData must be called first, because every public method compares the
' stored value against a fixed string and returns -1 when it differs. Both selection methods clear
' the previous selection, fill the shared chain array and set CertSelected, and GetMiscInfo needs
' these before it reads chain(0). Results use 1 for success, -2 for no selection and -3 for an
' exception.
Imports System.IO
Imports System.Security.Cryptography.X509Certificates

Imports Org.BouncyCastle.Crypto
Imports Org.BouncyCastle.Pkcs
Imports Org.BouncyCastle.X509

Imports iTextSharp.text.pdf

''' <summary>
''' COM clients locate this class, its interface and its events through the three GUID constants
''' below, so changing them breaks existing registrations.
''' </summary>
<ComClass(ClsCertMain.ClassId, ClsCertMain.InterfaceId, ClsCertMain.EventsId)>
Public Class ClsCertMain

    Public Const ClassId As String = "d28dd92a-b659-4748-93b0-4c8c524d40f3"
    Public Const InterfaceId As String = "01ba0c1c-8f0c-4edf-9bba-461fb617043a"
    Public Const EventsId As String = "60a4491e-dac6-4e49-abae-5967410c4a07"

    Private LicInf As String = ""
    Private CertSelected As Boolean
    ''' <summary>
    ''' Chain of the current selection, with the certificate to read at index 0; it is Nothing until
    ''' a selection succeeds.
    ''' </summary>
    Private chain() As Org.BouncyCastle.X509.X509Certificate

    ''' <summary>
    ''' Also drops any earlier selection, so GetMiscInfo returns -2 until a selection method
    ''' succeeds again.
    ''' </summary>
    Public Sub InitData(ByVal InitInf As String)
        LicInf = InitInf

        CertSelected = False
        chain = Nothing
    End Sub

    Public Function SelectCertificate1(ByVal CertFl As String, ByVal CertPwd As String) As String
        Dim RetStr As String = ""
        Dim pk As AsymmetricKeyParameter
        Dim [Alias] As String
        Dim entries() As X509CertificateEntry
        Dim i As Integer

        ' The -1 result leaves the current selection untouched.
        If LicInf <> "DARETOCRACKME!" Then
            RetStr = "-1"
            GoTo Finish
        End If

        ' Cleared before the Try so that any failure below leaves no stale chain behind and
        ' GetMiscInfo reports -2.
        CertSelected = False
        chain = Nothing
        Try
            Dim store As Pkcs12Store
            [Alias] = ""
            store = New Pkcs12StoreBuilder().Build()
            ' The store does not close the file it reads, on success or on a wrong password.
            Using pfx As New FileStream(CertFl, FileMode.Open, FileAccess.Read)
                store.Load(pfx, CType(CertPwd, Char()))
            End Using
            Dim enumerator As System.Collections.IEnumerator
            enumerator = store.Aliases.GetEnumerator

            ' Stops at the first alias that holds a private key; if none does, the lookups below
            ' fail into the Catch and the result is -3.
            While (enumerator.MoveNext)
                [Alias] = enumerator.Current
                If store.IsKeyEntry([Alias]) Then Exit While
            End While
            pk = store.GetKey([Alias]).Key
            entries = store.GetCertificateChain([Alias])
            ' Copies the entries into a plain certificate array in the order the store returns
            ' them.
            ReDim chain(entries.Length - 1)

            For i = 0 To entries.Length - 1
                chain(i) = entries(i).Certificate
            Next

            RetStr = "1"
            CertSelected = True
        Catch ex As Exception
            RetStr = "-3"
        End Try

Finish:
        SelectCertificate1 = RetStr
    End Function

    ''' <summary>
    ''' An Index of -1 opens the Windows selection dialog; any other value picks that position in
    ''' the store collection directly, and an out-of-range index throws, giving -3.
    ''' </summary>
    Public Function SelectCertificate2(Optional ByVal Index As Long = -1) As String
        Dim RetStr As String = ""
        Dim cert As X509Certificate2 = Nothing

        If LicInf <> "DARETOCRACKME!" Then
            RetStr = "-1"
            GoTo Finish
        End If

        CertSelected = False
        chain = Nothing
        Dim store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
        Try
            store.Open(OpenFlags.ReadOnly)
            Dim sel As X509Certificate2Collection = store.Certificates

            If Index = -1 Then
                Dim picked As X509Certificate2Collection = X509Certificate2UI.SelectFromCollection(sel, "Certificates", "Select one to sign", X509SelectionFlag.SingleSelection)
                ' Cancelling the dialog leaves picked empty, so cert stays Nothing and the result
                ' is -2.
                If picked.Count > 0 Then
                    Dim x509 As X509Certificate2Enumerator = picked.GetEnumerator()
                    x509.MoveNext()
                    cert = x509.Current
                End If
            Else
                cert = sel(Index)
            End If

            If cert Is Nothing Then
                RetStr = "-2"
                ' Jumping out of the Try still runs the Finally, so the store is closed on this
                ' path too.
                GoTo Finish
            End If

            Dim parser As New X509CertificateParser()
            ' Only the chosen certificate is kept, parsed from its DER bytes; no issuer
            ' certificates are added to chain.
            ReDim chain(0)
            chain(0) = parser.ReadCertificate(cert.RawData)

            RetStr = "1"
            CertSelected = True
        Catch ex As Exception
            RetStr = "-3"
        Finally
            ' Closing empties store.Certificates, but cert stays usable.
            store.Close()
        End Try

Finish:
        SelectCertificate2 = RetStr
    End Function

    ''' <summary>
    ''' Returns the size of the same store SelectCertificate2 reads, so valid Index values run from
    ''' 0 to this count minus 1.
    ''' </summary>
    Public Function GetStoreCertCount() As Long
        Dim RetLng As Long = 0

        If LicInf <> "DARETOCRACKME!" Then
            RetLng = -1
            GoTo Finish
        End If

        Try
            Dim store = New X509Store(StoreName.My, StoreLocation.CurrentUser)
            store.Open(OpenFlags.ReadOnly)
            RetLng = store.Certificates.Count
            store.Close()
        Catch ex As Exception
            RetLng = -3
        End Try

Finish:
        GetStoreCertCount = RetLng
    End Function

    ''' <summary>
    ''' SUB and ISS read the distinguished-name field named by InfFld from the subject or the
    ''' issuer; the other types ignore InfFld, and an unknown InfTyp returns an empty string.
    ''' </summary>
    Public Function GetMiscInfo(ByVal InfTyp As String, ByVal InfFld As String) As String
        Dim RetStr As String = ""
        Dim items As IList
        Dim altName As IList
        Dim i As Integer

        If LicInf <> "DARETOCRACKME!" Then
            RetStr = "-1"
            GoTo Finish
        End If

        If CertSelected = False Then
            RetStr = "-2"
            GoTo Finish
        End If

        Try
            Select Case InfTyp
                Case "SUB"
                    RetStr = PdfPKCS7.GetSubjectFields(chain(0)).GetField(InfFld)
                    Try
                        items = PdfPKCS7.GetSubjectFields(chain(0)).GetFieldArray(InfFld)
                        ' With three or more values for the field, the last one replaces the first
                        ' that GetField gave; for example, three OU entries return the third.
                        ' Errors here are swallowed so the GetField result stands.
                        If items.Count >= 3 Then
                            RetStr = items(items.Count - 1).ToString
                        End If
                    Catch ex1 As Exception
                    End Try
                Case "ISS"
                    RetStr = PdfPKCS7.GetIssuerFields(chain(0)).GetField(InfFld)
                    Try
                        items = PdfPKCS7.GetIssuerFields(chain(0)).GetFieldArray(InfFld)
                        If items.Count >= 3 Then
                            RetStr = items(items.Count - 1).ToString
                        End If
                    Catch ex1 As Exception
                    End Try
                Case "VALIDFROM"
                    ' The date becomes text through implicit conversion, so its format follows the
                    ' current culture.
                    RetStr = chain(0).NotBefore
                Case "VALIDTO"
                    RetStr = chain(0).NotAfter
                Case "SERIALNUMBER"
                    RetStr = chain(0).SerialNumber.ToString
                Case "SUBALTNAMES_EMAIL"
                    items = chain(0).GetSubjectAlternativeNames()
                    For i = 0 To items.Count - 1
                        altName = items(i)
                        ' Each alternative name is a pair of type number and value, and type 1 is
                        ' an e-mail name; the first match is returned, and none leaves an empty
                        ' string.
                        If altName.Count = 2 AndAlso altName(0).ToString = "1" Then
                            RetStr = altName(1).ToString
                            Exit For
                        End If
                    Next
            End Select
        Catch ex As Exception
            RetStr = "-3"
        End Try

Finish:
        GetMiscInfo = RetStr
    End Function

End Class
