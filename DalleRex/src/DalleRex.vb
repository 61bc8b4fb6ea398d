Imports System.IO
Imports System.IO.Stream
Imports System.Collections
Imports System.Xml
Imports System.Security
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports Microsoft.VisualBasic

Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.xml

Imports Org.BouncyCastle
Imports Org.BouncyCastle.Crypto
Imports Org.BouncyCastle.Security
Imports Org.BouncyCastle.Pkcs
Imports Org.BouncyCastle.X509

<ComClass(DalleRex.ClassId, DalleRex.InterfaceId, DalleRex.EventsId)> _
Public Class DalleRex
    '
    '   Signers
    '
    '   Variables for the two-layer visible signature based on iTextSharp and Bouncy Castle
    '   Bouncy Castle - low level, able to sign with a card located cert
    '   iTextSharp - higher level, Signs the pdf file
    '
    '   For non-repudiation purposes, all 2 layer signings should originate from the DalleRex object
    '
    Private LicInf As String = ""
    Private CertSel1 As Boolean     '   Bouncy Castle
    Private akp1 As Crypto.AsymmetricKeyParameter
    Private chain1() As X509.X509Certificate
    Private CertSel2 As Boolean
    Private chain2() As X509.X509Certificate
    Private card2 As System.Security.Cryptography.X509Certificates.X509Certificate2
    '
    '   Initialization
    '
    Public Sub InitData(ByVal InitInf As String)
        LicInf = InitInf
        CertSel1 = False
        akp1 = Nothing
        chain1 = Nothing
        CertSel2 = False
        chain2 = Nothing
        card2 = Nothing
    End Sub
    '
    '   2 Layer Signing
    '   For use with self issued certificates
    '
    '   Layer 1 - Visual 1
    '   Reads the input file
    '   Loads the certificate from the PKCS12 file and uses the bouncy cast certificate reader
    '   Add signature field
    '   Note that regular ITextsharp is less tolerant of self signed certificate than bouncy castle
    '   Besides bouncy castle regularly updates its revocation certificates than ITextsharp
    '   Save output to the output file
    '   Returns:
    '   - -1 = not initialized
    '   - -2 = Certificate not selected or cannot be loaded
    '   - -3 = error in converting to 1 layer pdf
    '   - 1 = Normal ending
    '
    Public Function SignDoc1(ByVal FldName As String, ByVal inputPDF As String, ByVal OutputPDF As String, ByVal SigReason As String, _
                                ByVal SigContact As String, ByVal SigLocation As String) As String
        SignDoc1 = ""
        If LicInf <> "DARETOCRACKME!" Then
            SignDoc1 = "-1"
            Exit Function
        End If
        If CertSel1 = False Then
            SignDoc1 = "-2"
            Exit Function
        End If
        Dim fs As FileStream = Nothing
        Try
            Dim reader As PdfReader = New PdfReader(inputPDF)
            fs = New FileStream(OutputPDF, FileMode.Create, FileAccess.Write)
            Dim stamper As iTextSharp.text.pdf.PdfStamper = PdfStamper.CreateSignature(reader, fs, "\"c, Nothing, True)
            Dim appearance As PdfSignatureAppearance = stamper.SignatureAppearance
            appearance.SetVisibleSignature(FldName)     ' ("sig1")
            appearance.SetCrypto(akp1, chain1, Nothing, PdfSignatureAppearance.WincerSigned)
            appearance.SignDate = Date.Now
            appearance.Reason = SigReason
            appearance.Contact = SigContact
            appearance.Location = SigLocation
            appearance.Acro6Layers = True
            appearance.Render = PdfSignatureAppearance.SignatureRender.NameAndDescription
            stamper.Close()
        Catch e As Exception
            SignDoc1 = "-3"
            Exit Function
        Finally
            '   The stamper does not close the stream it writes to, on success or on error
            If fs IsNot Nothing Then fs.Close()
        End Try
        SignDoc1 = "1"
    End Function
    '
    '   Select a first level certificate for a 2 layer signature
    '   returns:
    '   - -1 = not initialized
    '   - -3 = error cannot select certificate
    '   - 1 = Normal ending
    '
    Public Function SelectCertificate1(ByVal CertFl As String, ByVal CertPwd As String) As String
        Dim keyEnt As String
        Dim chainBC As Pkcs.X509CertificateEntry()
        Dim enumerator As IEnumerator
        Dim k As Integer
        Dim store As Pkcs.Pkcs12Store

        SelectCertificate1 = ""
        If LicInf <> "DARETOCRACKME!" Then
            SelectCertificate1 = "-1"
            Exit Function
        End If
        CertSel1 = False
        keyEnt = ""
        Try

            store = New Pkcs.Pkcs12StoreBuilder().Build()
            '   The store does not close the file it reads, on success or on a wrong password
            Using pfx As New FileStream(CertFl, FileMode.Open, FileAccess.Read)
                store.Load(pfx, CType(CertPwd, Char()))
            End Using
            enumerator = store.Aliases.GetEnumerator()

            While enumerator.MoveNext
                keyEnt = CStr(enumerator.Current)
                If store.IsKeyEntry(keyEnt) Then Exit While
            End While
            akp1 = store.GetKey(keyEnt).Key
            chainBC = store.GetCertificateChain(keyEnt)
            ReDim chain1(chainBC.Length - 1)
            For k = 0 To chainBC.Length - 1
                chain1(k) = chainBC(k).Certificate
            Next
            SelectCertificate1 = "1"
            CertSel1 = True
        Catch ex As Exception
            SelectCertificate1 = "-3"
        End Try

    End Function
    '
    '   2 Layer S/MIME signature
    '   For use with 3rd party qualified certificates
    '
    '   Layer 2 - Uncertified 
    '   Reads the input file
    '   Loads the signed certificate
    '   Save output to the output file
    '   Returns:
    '   - -1 = not initialized
    '   - -2 = Certificate not selected or cannot be loaded
    '   - -3 = error in converting to 2 layer pdf
    '   - 1 = Normal ending
    '
    Public Function SignDoc2(ByVal FldName As String, ByVal inputPDF As String, ByVal OutputPDF As String, ByVal SigReason As String, _
                                ByVal SigContact As String, ByVal SigLocation As String) As String
        SignDoc2 = ""
        If LicInf <> "DARETOCRACKME!" Then
            SignDoc2 = "-1"
            Exit Function
        End If
        If CertSel2 = False Then
            SignDoc2 = "-2"
            Exit Function
        End If
        Dim fs As FileStream = Nothing
        Try

            Dim reader As PdfReader = New PdfReader(inputPDF)
            fs = New FileStream(OutputPDF, FileMode.Create, FileAccess.Write)
            Dim stamper As iTextSharp.text.pdf.PdfStamper = PdfStamper.CreateSignature(reader, fs, "\"c, Nothing, True)
            Dim appearance As PdfSignatureAppearance = stamper.SignatureAppearance
            appearance.SetVisibleSignature(FldName)     ' ("sig1")
            appearance.SetCrypto(Nothing, chain2, Nothing, Nothing)
            appearance.SignDate = Date.Now
            appearance.Reason = SigReason
            appearance.Contact = SigContact
            appearance.Location = SigLocation
            appearance.Acro6Layers = True
            appearance.Render = PdfSignatureAppearance.SignatureRender.NameAndDescription
            Dim signature As New PdfSignature(PdfName.AdobePpkms, PdfName.AdbePkcs7Detached)
            signature.Date = New PdfDate(appearance.SignDate)
            signature.Name = PdfPKCS7.GetSubjectFields(chain2(0)).GetField("CN")
            If appearance.Reason <> "" Then
                signature.Reason = appearance.Reason
            End If
            If appearance.Location <> "" Then
                signature.Location = appearance.Location
            End If
            If appearance.Contact <> "" Then
                signature.Contact = appearance.Contact
            End If
            appearance.CryptoDictionary = signature
            Dim exc As New System.util.NullValueDictionary(Of PdfName, Integer)
            exc(PdfName.CONTENTS) = 8002
            appearance.PreClose(exc)
            Dim read As Integer = 0
            Dim buf(8191) As Byte
            Dim content As New MemoryStream()
            Dim s As Stream = appearance.RangeStream
            read = 0
            While True
                read = s.Read(buf, 0, buf.Length)
                If (read <= 0) Then Exit While
                content.Write(buf, 0, read)
            End While
            Dim msg As Byte() = SignMsg(content.ToArray(), card2, True)
            Dim dic As New PdfDictionary()
            Dim out(3999) As Byte
            Array.Copy(msg, 0, out, 0, msg.Length)
            dic.Put(PdfName.CONTENTS, New PdfString(out).SetHexWriting(True))
            appearance.Close(dic)
            stamper.Close()
        Catch e As Exception
            SignDoc2 = "-3"
            Exit Function
        Finally
            '   The stamper does not close the stream it writes to, on success or on error
            If fs IsNot Nothing Then fs.Close()
        End Try
        SignDoc2 = "1"
    End Function

    '
    '   Select a second level certificate (usually qualified) for a 2 layer signature
    '   - -1 = not initialized
    '   - -3 = error cannot select certificate
    '   - 1 = Normal ending
    '
    Public Function SelectCertificate2(ByVal Nm As String, ByVal emal As String, ByVal sno As String) As String
        Dim store As System.Security.Cryptography.X509Certificates.X509Store
        Dim certs As System.Security.Cryptography.X509Certificates.X509Certificate2Collection
        Dim msCert As System.Security.Cryptography.X509Certificates.X509Certificate2Enumerator
        Dim i As Integer
        '
        SelectCertificate2 = ""
        If LicInf <> "DARETOCRACKME!" Then
            SelectCertificate2 = "-1"
            Exit Function
        End If
        CertSel2 = False
        Try
            card2 = Nothing
            store = New X509Store(StoreName.My, StoreLocation.CurrentUser)
            store.Open(OpenFlags.ReadOnly)
            certs = store.Certificates
            i = 0
            msCert = certs.GetEnumerator
            While msCert.MoveNext
                card2 = msCert.Current
                If (card2.GetNameInfo(X509NameType.SimpleName, False) = Nm And _
                        card2.GetNameInfo(X509NameType.EmailName, False) = emal And _
                        card2.SerialNumber = sno) Then
                    i = 1
                    Exit While
                End If
            End While
            store.Close()
            If i = 0 Then card2 = Nothing
            If card2 Is Nothing Then
                SelectCertificate2 = "-2"
                Exit Function
            End If
            Dim par As New X509CertificateParser
            ReDim chain2(0)
            chain2(0) = par.ReadCertificate(card2.RawData)
            SelectCertificate2 = "1"
            CertSel2 = True
        Catch ex As Exception
            SelectCertificate2 = "-3"
            Exit Function
        End Try
    End Function
    Private Function SignMsg(ByVal msg() As Byte, ByVal signercert As X509Certificate2, _
       ByVal detached As Boolean) As Byte()
        '
        '   Read the message to be signed
        '
        Dim contentInfo As New ContentInfo(msg)
        Dim signedCms As New SignedCms(contentInfo, detached)
        Dim cmsSigner As CmsSigner = New CmsSigner(signercert)
        cmsSigner.IncludeOption = X509IncludeOption.EndCertOnly
        cmsSigner.DigestAlgorithm = New Oid("2.16.840.1.101.3.4.2.1")     '   SHA-256
        signedCms.ComputeSignature(cmsSigner, False)
        '
        '   Sign the PKCS #7 message.
        '
        Dim signedBytes As Byte() = signedCms.Encode()

        Return signedBytes
    End Function

    '
    '   Get information of the "subject" or "issuer" fields of the certificate of the signer while signing
    '   Input: 
    '   - given information type: SUB for subject, ISS for issuer
    '   - field name: CN, O, etc, the certificate structure. Empty for all fields
    '   Returns:
    '   -1 = not initialized
    '   "Information string" = Information string (escaped format)  
    Public Function GetMiscInfo(ByVal InfTyp As String, ByVal InfFld As String) As String
        GetMiscInfo = ""
        If LicInf <> "DARETOCRACKME!" Then
            GetMiscInfo = "-1"
            Exit Function
        End If
        Try
            If CertSel1 = True Then
                If InfTyp = "SUB" Then
                    GetMiscInfo = PdfPKCS7.GetSubjectFields(chain1(0)).GetField(InfFld)
                    Exit Function
                End If
                If InfTyp = "ISS" Then
                    GetMiscInfo = PdfPKCS7.GetIssuerFields(chain1(0)).GetField(InfFld)
                    Exit Function
                End If
            ElseIf CertSel2 = True Then
                If InfTyp = "SUB" Then
                    GetMiscInfo = PdfPKCS7.GetSubjectFields(chain2(0)).GetField(InfFld)
                ElseIf InfTyp = "ISS" Then
                    GetMiscInfo = PdfPKCS7.GetIssuerFields(chain2(0)).GetField(InfFld)
                End If
            End If
        Catch ex As Exception
            GetMiscInfo = "-1"
            Exit Function
        End Try
    End Function

    '
    '   Determine if the file has an XFA against the path of the PDF
    '   Input: strFile: Path to the file
    '   Returns: if has no form or no XFA form, then ""
    '   else returns the XFA form root element name (special characters at the front striped)
    Public Function GetForm(ByVal strFile As String) As String

        On Error GoTo GoErr
        'Create a PDFReader object to read from a PDF template file.
        '
        Dim reader As PdfReader = New PdfReader(strFile)
        Dim fields As IList = reader.AcroForm.Fields

        '
        '   Form elements
        '   
        Dim xfa As XfaForm = reader.AcroFields.Xfa
        If xfa.XfaPresent Then
            Dim l As XmlNodeList = xfa.DomDocument.GetElementsByTagName("xfa:data")
            If l.Count > 0 Then
                Dim n As XmlNode = l(0)
                n = n.FirstChild
                Return Replace(n.Name, "frm:", "")
            End If
        End If
        Return ""
GoErr:
        Return ""
    End Function
    '
    '   Retrieve a field from an AcroForm
    '
    Public Function GetField(ByVal strFile As String, ByVal strFld As String) As String

        On Error GoTo GoErr
        'Create a PDFReader object to read from a PDF template file.
        '
        Dim reader As PdfReader = New PdfReader(strFile)
        Dim fields As IList = reader.AcroForm.Fields
        Dim i As Integer
        Dim de As KeyValuePair(Of PdfName, PdfObject)
        Dim fd As PRAcroForm.FieldInformation
        Dim dct As PdfDictionary
        Dim b() As Byte
        Dim pst As PdfString
        Dim j As Integer
        Dim st As Integer
        Dim fldn As String
        Dim retVal As String

        For i = 0 To fields.Count - 1
            fd = CType(fields.Item(i), PRAcroForm.FieldInformation)
            dct = fd.Info
            retVal = ""
            st = 0
            For Each de In dct
                If de.Key.ToString = "/T" Then
                    pst = CType(dct.Get(PdfName.T), PdfString)
                    b = pst.GetBytes
                    fldn = ""
                    For j = LBound(b) To UBound(b)
                        If b(j) <> 254 And b(j) <> 255 Then fldn = fldn & Chr(b(j))
                    Next
                    fldn = Right(fldn, Len(fldn) - InStrRev(fldn, "."))
                    fldn = Left(fldn, Len(fldn) - 3)
                    If st = 1 Then
                        If fldn = strFld Then Return retVal
                    End If
                    st = 2
                ElseIf de.Key.ToString = "/V" Then
                    retVal = de.Value.ToString()
                    If st = 2 Then
                        If fldn = strFld Then Return retVal
                    End If
                    st = 1
                End If
            Next
        Next
        Return ""
GoErr:
        Return ""
    End Function
    '
    '   Check an xfa field
    '   strFlName: the file name
    '   strFld: the xfa field name
    '   strVal: the value
    '   returns True if a field of that name holds the value, False if not
    Public Function GetXFAField(ByVal strFlName As String, ByVal strFld As String, ByVal strVal As String) As Boolean
        On Error GoTo GoErr
        '
        '   load the pdf template
        '
        Dim reader As PdfReader = New PdfReader(strFlName)
        '
        '   Form elements
        '   
        Dim xfa As XfaForm = reader.AcroFields.Xfa

        Dim l As XmlNodeList = xfa.DomDocument.GetElementsByTagName(strFld)

        If l IsNot Nothing Then
            Dim n As XmlNode
            For Each n In l
                If n.InnerText = strVal Then
                    Return (True)
                End If
            Next
        End If

        Return False
GoErr:
        Return False
    End Function
    '
    '   Get the XFA portion of the PDF file, puts it in XML file
    '   Input: inputPDF: the name of the pdf file (containing the XFA)
    '   Output: outputXML: the xml file containing the xfa form
    '
    Public Sub GetPdfToXml(ByVal inputPDF As String, ByVal outputXML As String)
        On Error GoTo GoErr

        Dim reader As PdfReader = New PdfReader(inputPDF)
        Dim xfa As XfaForm = reader.AcroFields.Xfa
        Dim l As XmlNodeList = xfa.DomDocument.GetElementsByTagName("xfa:data")
        If l.Count > 0 Then
            Dim n As XmlNode = l(0)
            '
            '   Only write if data is present
            '
            If File.Exists(outputXML) Then Kill(outputXML)
            File.WriteAllText(outputXML, n.InnerXml)
        End If

GoErr:
    End Sub
    '   Get the XFA portion of the PDF file, puts it fully in an XML file
    '   Input: inputPDF: the name of the pdf file (containing the XFA)
    '   Output: outputXML: the xml file containing the xfa form
    '       this version allows for notations injected in the xml file
    Public Sub GetPdfToFullXml(ByVal inputPDF As String, ByVal outputXML As String)
        On Error GoTo GoErr

        Dim reader As PdfReader = New PdfReader(inputPDF)
        Dim xfa As XfaForm = reader.AcroFields.Xfa

        xfa.DomDocument.Save(outputXML)

GoErr:

    End Sub
    '
    '   ComClass framework
    '
    Public Const ClassId = "a02853b2-dd39-4173-9db5-73ea16f1d187"
    Public Const InterfaceId = "77cee02e-f1ea-4611-88f2-875d6d33f9ea"
    Public Const EventsId = "2491f921-b310-4eb1-aff7-b4af454a8525"

End Class        '   DalleRex
