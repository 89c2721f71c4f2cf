' Stand-in for ZatcaIntegrationSDK (the library of the e-invoice screens, not available here).
' ApiRequestLogic stands in for the e-invoicing portal's compliance calls, with no network:
' GetComplianceCSIDAPI issues a compliance token and secret for an all-digits OTP, and
' CallComplianceInvoiceAPI checks the token, the invoice's hash and UUID, and answers REPORTED
' (simplified, type name 02...) or CLEARED (standard, type name 01...).
' Token rule: the token is Base64 of the text "CCSID:" followed by the OTP; the secret is Base64
' of the SHA-256 of that text. A token is accepted when it decodes to "CCSID:" plus one or more
' digits and the secret matches; so a token works in any process, with no state kept.

Namespace APIHelper
    ''' <summary>Portal environment.</summary>
    Public Enum Mode
        developer
    End Enum
End Namespace

Namespace HelperContracts
    ''' <summary>Answer of the compliance CSID call.</summary>
    Public Class ComplianceCsrResponse
        Public Property BinarySecurityToken As String
        Public Property Secret As String
        ''' <summary>Empty on success.</summary>
        Public Property ErrorMessage As String
    End Class

    ''' <summary>Invoice submitted to the compliance check.</summary>
    Public Class InvoiceReportingRequest
        ''' <summary>Base64 of the invoice XML.</summary>
        Public Property invoice As String
        Public Property invoiceHash As String
        Public Property uuid As String
    End Class

    ''' <summary>Answer of the compliance check.</summary>
    Public Class InvoiceReportingResponse
        ''' <summary>"REPORTED" for a simplified document, else empty.</summary>
        Public Property ReportingStatus As String
        ''' <summary>"CLEARED" for a standard document, else empty.</summary>
        Public Property ClearanceStatus As String
        ''' <summary>Empty on success.</summary>
        Public Property ErrorMessage As String
    End Class
End Namespace

Namespace BLL
    Public Class ApiRequestLogic
        Private Const TokenPrefix As String = "CCSID:"
        Private ReadOnly mode As APIHelper.Mode

        Public Sub New(mode As APIHelper.Mode)
            Me.mode = mode
        End Sub

        ''' <summary>Compliance CSID for the OTP. csr and directory are accepted and not used.</summary>
        Public Function GetComplianceCSIDAPI(otp As String, csr As String, directory As String) As HelperContracts.ComplianceCsrResponse
            Dim res As New HelperContracts.ComplianceCsrResponse()
            If Not IsDigits(otp) Then
                res.ErrorMessage = "Invalid OTP: it must be digits only."
                Return res
            End If
            Dim text = TokenPrefix & otp
            res.BinarySecurityToken = Convert.ToBase64String(Encoding.UTF8.GetBytes(text))
            res.Secret = SecretOf(text)
            Return res
        End Function

        ''' <summary>Compliance check of one invoice: reports a simplified one, clears a standard one.</summary>
        Public Function CallComplianceInvoiceAPI(binarySecurityToken As String, secret As String, request As HelperContracts.InvoiceReportingRequest) As HelperContracts.InvoiceReportingResponse
            Dim res As New HelperContracts.InvoiceReportingResponse()
            If Not TokenValid(binarySecurityToken, secret) Then
                res.ErrorMessage = "Unauthorized: unknown compliance token or wrong secret."
                Return res
            End If
            If request Is Nothing OrElse String.IsNullOrEmpty(request.invoice) Then
                res.ErrorMessage = "No invoice in the request."
                Return res
            End If
            Dim bytes As Byte()
            Try
                bytes = Convert.FromBase64String(request.invoice)
            Catch ex As FormatException
                res.ErrorMessage = "The invoice is not valid Base64."
                Return res
            End Try
            If Hashing.Sha256Base64(bytes) <> request.invoiceHash Then
                res.ErrorMessage = "Invalid invoice hash: the hash in the request does not match the invoice."
                Return res
            End If
            Dim doc As XDocument
            Try
                Using ms As New MemoryStream(bytes)
                    doc = XDocument.Load(ms)
                End Using
            Catch ex As XmlException
                res.ErrorMessage = "The invoice is not well-formed XML: " & ex.Message
                Return res
            End Try
            Dim cbc As XNamespace = "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"
            Dim uuidEl = doc.Root.Element(cbc + "UUID")
            If uuidEl Is Nothing OrElse uuidEl.Value <> request.uuid Then
                res.ErrorMessage = "Invalid UUID: the UUID in the request does not match the invoice."
                Return res
            End If
            Dim typeEl = doc.Root.Element(cbc + "InvoiceTypeCode")
            Dim typeName = If(typeEl Is Nothing, "", CStr(typeEl.Attribute("name")))
            If typeName Is Nothing Then typeName = ""
            If typeName.StartsWith("01") Then
                res.ClearanceStatus = "CLEARED"
            ElseIf typeName.StartsWith("02") Then
                res.ReportingStatus = "REPORTED"
            Else
                res.ErrorMessage = "Invalid invoice type name '" & typeName & "': it must start with 01 (standard) or 02 (simplified)."
            End If
            Return res
        End Function

        Private Shared Function IsDigits(s As String) As Boolean
            Return Not String.IsNullOrEmpty(s) AndAlso s.All(Function(c) c >= "0"c AndAlso c <= "9"c)
        End Function

        Private Shared Function SecretOf(tokenText As String) As String
            Return Hashing.Sha256Base64(Encoding.UTF8.GetBytes(tokenText))
        End Function

        Private Shared Function TokenValid(token As String, secret As String) As Boolean
            If String.IsNullOrEmpty(token) Then Return False
            Dim text As String
            Try
                text = Encoding.UTF8.GetString(Convert.FromBase64String(token))
            Catch ex As FormatException
                Return False
            End Try
            Return text.StartsWith(TokenPrefix, StringComparison.Ordinal) AndAlso
                   IsDigits(text.Substring(TokenPrefix.Length)) AndAlso
                   secret = SecretOf(text)
        End Function
    End Class
End Namespace
