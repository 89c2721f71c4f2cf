' Stand-in for ZatcaIntegrationSDK (the library of the e-invoice screens, not available here).
' UBLXML writes an Invoice as UBL 2.1 XML in the layout of the Saudi e-invoicing standard
' (profile reporting:1.0, ICV and PIH references, seller, buyer, allowances, VAT breakdown,
' totals, lines) into a directory, and returns its UUID, hash, previous hash and Base64 text.
' It does not sign the XML and adds no QR code. The hash is the SHA-256 of the written bytes.

Public Class UBLXML
    Private Const NsInvoice As String = "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2"
    Private Const NsCac As String = "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2"
    Private Const NsCbc As String = "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"
    Private Const NsExt As String = "urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2"
    ''' <summary>File in the output directory that keeps the hash of the last document.</summary>
    Friend Const PihFileName As String = "PIH.txt"

    Private w As XmlWriter
    Private currency As String

    ''' <summary>Builds the XML of invoice, writes it into directory and returns the Result. The
    ''' Result is not valid (and nothing is written) when a required seller field is missing.</summary>
    Public Function GenerateInvoiceXML(invoice As Invoice, directory As String) As Result
        Dim res As New Result()
        If invoice Is Nothing Then
            res.ErrorMessage = "Invoice is missing."
            Return res
        End If
        Dim missing = MissingSellerFields(invoice)
        If missing.Count > 0 Then
            res.ErrorMessage = "Seller data missing: " & String.Join(", ", missing) & "."
            Return res
        End If
        If String.IsNullOrEmpty(directory) Then directory = IO.Directory.GetCurrentDirectory()
        IO.Directory.CreateDirectory(directory)

        Dim pihPath = Path.Combine(directory, PihFileName)
        Dim pih As String = If(File.Exists(pihPath), File.ReadAllText(pihPath).Trim(), "")
        If pih = "" Then pih = FirstPih()

        res.UUID = Guid.NewGuid().ToString()
        Dim bytes = BuildXml(invoice, res.UUID, pih)
        ' The hash is taken over the bytes exactly as written, with no canonicalization, whereas
        ' the e-invoicing standard hashes the canonicalized XML.
        res.InvoiceHash = Hashing.Sha256Base64(bytes)
        res.EncodedInvoice = Convert.ToBase64String(bytes)
        res.PIH = pih
        File.WriteAllBytes(Path.Combine(directory, FileName(invoice)), bytes)
        File.WriteAllText(pihPath, res.InvoiceHash)
        res.IsValid = True
        Return res
    End Function

    ''' <summary>PIH of the first document: SHA-256 of "0" as hex text, in Base64 (the value the
    ''' e-invoicing standard gives for the first invoice).</summary>
    Friend Shared Function FirstPih() As String
        Using sha = SHA256.Create()
            Dim hex = String.Concat(sha.ComputeHash(Encoding.UTF8.GetBytes("0")).Select(Function(b) b.ToString("x2")))
            Return Convert.ToBase64String(Encoding.UTF8.GetBytes(hex))
        End Using
    End Function

    Private Shared Function MissingSellerFields(inv As Invoice) As List(Of String)
        Dim s = inv.SupplierParty
        Dim checks As New List(Of Tuple(Of String, String)) From {
            Tuple.Create("registration name", s.partyLegalEntity.RegistrationName),
            Tuple.Create("VAT number", s.partyTaxScheme.CompanyID),
            Tuple.Create("street name", s.postalAddress.StreetName),
            Tuple.Create("building number", s.postalAddress.BuildingNumber),
            Tuple.Create("city", s.postalAddress.CityName),
            Tuple.Create("district", s.postalAddress.CitySubdivisionName),
            Tuple.Create("postal code", s.postalAddress.PostalZone)}
        Return checks.Where(Function(c) String.IsNullOrWhiteSpace(c.Item2)).Select(Function(c) c.Item1).ToList()
    End Function

    Private Shared Function FileName(inv As Invoice) As String
        Dim raw = inv.SupplierParty.partyTaxScheme.CompanyID & "_" & inv.IssueDate.Replace("-", "") & "T" &
                  inv.IssueTime.Replace(":", "") & "_" & inv.ID
        Dim bad = Path.GetInvalidFileNameChars()
        Return New String(raw.Select(Function(c) If(bad.Contains(c) OrElse c = "\"c OrElse c = "/"c, "-"c, c)).ToArray()) & ".xml"
    End Function

    ' ---- amounts ----

    Private Class LineCalc
        Public Line As InvoiceLine
        Public Category As TaxCategory
        Public NetPrice As Decimal
        Public NetDiscount As Decimal
        Public NetAmount As Decimal
        Public Vat As Decimal
    End Class

    Private Shared Function R2(d As Decimal) As Decimal
        Return Math.Round(d, 2, MidpointRounding.AwayFromZero)
    End Function

    Private Shared Function Calc(line As InvoiceLine) As LineCalc
        Dim c As New LineCalc With {.Line = line}
        c.Category = If(String.IsNullOrEmpty(line.item.classifiedTaxCategory.ID), line.taxTotal.TaxSubtotal.taxCategory, line.item.classifiedTaxCategory)
        Dim factor = 1D + c.Category.Percent / 100D
        If line.price.EncludingVat Then
            ' Price and discount include VAT: the line total incl. VAT stays as charged.
            Dim gross = R2(line.InvoiceQuantity * line.price.PriceAmount - line.allowanceCharge.Amount)
            c.NetAmount = R2(gross / factor)
            c.Vat = gross - c.NetAmount
            c.NetPrice = Math.Round(line.price.PriceAmount / factor, 6, MidpointRounding.AwayFromZero)
            c.NetDiscount = R2(line.allowanceCharge.Amount / factor)
        Else
            c.NetPrice = line.price.PriceAmount
            c.NetDiscount = R2(line.allowanceCharge.Amount)
            c.NetAmount = R2(line.InvoiceQuantity * line.price.PriceAmount - line.allowanceCharge.Amount)
            c.Vat = R2(c.NetAmount * c.Category.Percent / 100D)
        End If
        Return c
    End Function

    Private Shared Function Amt(d As Decimal) As String
        Return d.ToString("0.00", CultureInfo.InvariantCulture)
    End Function

    ' ---- XML ----

    Private Function BuildXml(inv As Invoice, uuid As String, pih As String) As Byte()
        currency = If(String.IsNullOrEmpty(inv.DocumentCurrencyCode), "SAR", inv.DocumentCurrencyCode)
        Dim lines = inv.InvoiceLines.Select(AddressOf Calc).ToList()
        Dim lineTotal = lines.Sum(Function(l) l.NetAmount)
        Dim allowanceTotal = R2(inv.allowanceCharges.Sum(Function(a) a.Amount))
        ' VAT breakdown by category and rate: lines minus document allowances.
        Dim keys = lines.Select(Function(l) Tuple.Create(l.Category.ID, l.Category.Percent)).
            Concat(inv.allowanceCharges.Where(Function(a) a.Amount <> 0).Select(Function(a) Tuple.Create(a.taxCategory.ID, a.taxCategory.Percent))).
            Distinct().ToList()
        Dim breakdown As New List(Of Tuple(Of String, Decimal, Decimal, Decimal)) ' id, percent, taxable, tax
        For Each k In keys
            Dim inCat = Function(t As TaxCategory) t.ID = k.Item1 AndAlso t.Percent = k.Item2
            Dim allow = inv.allowanceCharges.Where(Function(a) inCat(a.taxCategory)).Sum(Function(a) a.Amount)
            Dim taxable = lines.Where(Function(l) inCat(l.Category)).Sum(Function(l) l.NetAmount) - R2(allow)
            Dim tax = lines.Where(Function(l) inCat(l.Category)).Sum(Function(l) l.Vat) - R2(allow * k.Item2 / 100D)
            breakdown.Add(Tuple.Create(k.Item1, k.Item2, taxable, tax))
        Next
        Dim taxTotal = breakdown.Sum(Function(b) b.Item4)
        Dim taxExclusive = lineTotal - allowanceTotal
        Dim taxInclusive = taxExclusive + taxTotal
        Dim payable = If(inv.legalMonetaryTotal.PayableAmount <> 0, R2(inv.legalMonetaryTotal.PayableAmount), taxInclusive)

        Dim ms As New MemoryStream()
        Dim settings As New XmlWriterSettings With {.Indent = True, .Encoding = New UTF8Encoding(False)}
        w = XmlWriter.Create(ms, settings)
        w.WriteStartDocument()
        w.WriteStartElement("", "Invoice", NsInvoice)
        w.WriteAttributeString("xmlns", "cac", Nothing, NsCac)
        w.WriteAttributeString("xmlns", "cbc", Nothing, NsCbc)
        w.WriteAttributeString("xmlns", "ext", Nothing, NsExt)
        Cbc("ProfileID", "reporting:1.0")
        Cbc("ID", inv.ID)
        Cbc("UUID", uuid)
        Cbc("IssueDate", inv.IssueDate)
        Cbc("IssueTime", inv.IssueTime)
        Cbc("InvoiceTypeCode", inv.invoiceTypeCode.id.ToString(CultureInfo.InvariantCulture), "name", inv.invoiceTypeCode.Name)
        Cbc("DocumentCurrencyCode", currency)
        Cbc("TaxCurrencyCode", If(String.IsNullOrEmpty(inv.TaxCurrencyCode), currency, inv.TaxCurrencyCode))
        If Not String.IsNullOrEmpty(inv.billingReference.InvoiceDocumentReferenceID) Then
            Cac("BillingReference") : Cac("InvoiceDocumentReference")
            Cbc("ID", inv.billingReference.InvoiceDocumentReferenceID)
            w.WriteEndElement() : w.WriteEndElement()
        End If
        Cac("AdditionalDocumentReference")
        Cbc("ID", "ICV")
        Cbc("UUID", inv.AdditionalDocumentReferenceICV.UUID.ToString(CultureInfo.InvariantCulture))
        w.WriteEndElement()
        Cac("AdditionalDocumentReference")
        Cbc("ID", "PIH")
        Cac("Attachment")
        Cbc("EmbeddedDocumentBinaryObject", pih, "mimeCode", "text/plain")
        w.WriteEndElement() : w.WriteEndElement()
        WriteParty("AccountingSupplierParty", inv.SupplierParty)
        WriteParty("AccountingCustomerParty", inv.CustomerParty)
        If Not String.IsNullOrEmpty(inv.paymentmeans.PaymentMeansCode) Then
            Cac("PaymentMeans")
            Cbc("PaymentMeansCode", inv.paymentmeans.PaymentMeansCode)
            If Not String.IsNullOrEmpty(inv.paymentmeans.InstructionNote) Then Cbc("InstructionNote", inv.paymentmeans.InstructionNote)
            w.WriteEndElement()
        End If
        For Each a In inv.allowanceCharges
            WriteAllowance(a)
        Next
        ' Two TaxTotal: the VAT total in the tax currency, and the breakdown.
        Cac("TaxTotal") : Money("TaxAmount", taxTotal) : w.WriteEndElement()
        Cac("TaxTotal")
        Money("TaxAmount", taxTotal)
        For Each b In breakdown
            Cac("TaxSubtotal")
            Money("TaxableAmount", b.Item3)
            Money("TaxAmount", b.Item4)
            WriteTaxCategory("TaxCategory", b.Item1, b.Item2)
            w.WriteEndElement()
        Next
        w.WriteEndElement()
        Cac("LegalMonetaryTotal")
        Money("LineExtensionAmount", lineTotal)
        Money("TaxExclusiveAmount", taxExclusive)
        Money("TaxInclusiveAmount", taxInclusive)
        Money("AllowanceTotalAmount", allowanceTotal)
        Money("PrepaidAmount", 0D)
        If payable <> taxInclusive Then Money("PayableRoundingAmount", payable - taxInclusive)
        Money("PayableAmount", payable)
        w.WriteEndElement()
        Dim n = 0
        For Each l In lines
            n += 1
            Cac("InvoiceLine")
            Cbc("ID", n.ToString(CultureInfo.InvariantCulture))
            Cbc("InvoicedQuantity", l.Line.InvoiceQuantity.ToString(CultureInfo.InvariantCulture), "unitCode", "PCE")
            Money("LineExtensionAmount", l.NetAmount)
            If l.Line.allowanceCharge.Amount <> 0 Then
                Cac("AllowanceCharge")
                Cbc("ChargeIndicator", "false")
                Cbc("AllowanceChargeReason", l.Line.allowanceCharge.AllowanceChargeReason)
                Money("Amount", l.NetDiscount)
                w.WriteEndElement()
            End If
            Cac("TaxTotal")
            Money("TaxAmount", l.Vat)
            Money("RoundingAmount", l.NetAmount + l.Vat)
            w.WriteEndElement()
            Cac("Item")
            ' The screens hand on the item name already entity-escaped, so it is written as given.
            w.WriteStartElement("cbc", "Name", NsCbc)
            w.WriteRaw(If(l.Line.item.Name, ""))
            w.WriteEndElement()
            WriteTaxCategory("ClassifiedTaxCategory", l.Category.ID, l.Category.Percent, False)
            w.WriteEndElement()
            Cac("Price")
            Cbc("PriceAmount", l.NetPrice.ToString("0.00####", CultureInfo.InvariantCulture), "currencyID", currency)
            w.WriteEndElement()
            w.WriteEndElement()
        Next
        w.WriteEndElement()
        w.WriteEndDocument()
        w.Flush()
        w.Close()
        Return ms.ToArray()
    End Function

    Private Sub Cac(name As String)
        w.WriteStartElement("cac", name, NsCac)
    End Sub

    Private Sub Cbc(name As String, value As String, Optional attr As String = Nothing, Optional attrValue As String = Nothing)
        w.WriteStartElement("cbc", name, NsCbc)
        If attr IsNot Nothing Then w.WriteAttributeString(attr, If(attrValue, ""))
        w.WriteString(If(value, ""))
        w.WriteEndElement()
    End Sub

    Private Sub Money(name As String, value As Decimal)
        Cbc(name, Amt(value), "currencyID", currency)
    End Sub

    Private Sub WriteTaxCategory(element As String, id As String, percent As Decimal, Optional withScheme As Boolean = True)
        Cac(element)
        If withScheme Then
            w.WriteStartElement("cbc", "ID", NsCbc)
            w.WriteAttributeString("schemeID", "UN/ECE 5305")
            w.WriteAttributeString("schemeAgencyID", "6")
            w.WriteString(If(id, ""))
            w.WriteEndElement()
        Else
            Cbc("ID", id)
        End If
        Cbc("Percent", percent.ToString("0.00", CultureInfo.InvariantCulture))
        Cac("TaxScheme")
        If withScheme Then
            w.WriteStartElement("cbc", "ID", NsCbc)
            w.WriteAttributeString("schemeID", "UN/ECE 5153")
            w.WriteAttributeString("schemeAgencyID", "6")
            w.WriteString("VAT")
            w.WriteEndElement()
        Else
            Cbc("ID", "VAT")
        End If
        w.WriteEndElement()
        w.WriteEndElement()
    End Sub

    Private Sub WriteAllowance(a As AllowanceCharge)
        Cac("AllowanceCharge")
        Cbc("ChargeIndicator", "false")
        Cbc("AllowanceChargeReason", a.AllowanceChargeReason)
        Money("Amount", a.Amount)
        WriteTaxCategory("TaxCategory", a.taxCategory.ID, a.taxCategory.Percent)
        w.WriteEndElement()
    End Sub

    Private Sub WriteParty(element As String, p As Party)
        Cac(element)
        Cac("Party")
        If Not String.IsNullOrEmpty(p.partyIdentification.ID) Then
            Cac("PartyIdentification")
            Cbc("ID", p.partyIdentification.ID, "schemeID", p.partyIdentification.schemeID)
            w.WriteEndElement()
        End If
        Dim a = p.postalAddress
        Cac("PostalAddress")
        OptionalCbc("StreetName", a.StreetName)
        OptionalCbc("AdditionalStreetName", a.AdditionalStreetName)
        OptionalCbc("BuildingNumber", a.BuildingNumber)
        OptionalCbc("PlotIdentification", a.PlotIdentification)
        OptionalCbc("CitySubdivisionName", a.CitySubdivisionName)
        OptionalCbc("CityName", a.CityName)
        OptionalCbc("PostalZone", a.PostalZone)
        OptionalCbc("CountrySubentity", a.CountrySubentity)
        If Not String.IsNullOrEmpty(a.country.IdentificationCode) Then
            Cac("Country") : Cbc("IdentificationCode", a.country.IdentificationCode) : w.WriteEndElement()
        End If
        w.WriteEndElement()
        If Not String.IsNullOrEmpty(p.partyTaxScheme.CompanyID) Then
            Cac("PartyTaxScheme")
            Cbc("CompanyID", p.partyTaxScheme.CompanyID)
            Cac("TaxScheme") : Cbc("ID", "VAT") : w.WriteEndElement()
            w.WriteEndElement()
        End If
        If Not String.IsNullOrEmpty(p.partyLegalEntity.RegistrationName) Then
            Cac("PartyLegalEntity")
            Cbc("RegistrationName", p.partyLegalEntity.RegistrationName)
            w.WriteEndElement()
        End If
        w.WriteEndElement()
        w.WriteEndElement()
    End Sub

    Private Sub OptionalCbc(name As String, value As String)
        If Not String.IsNullOrEmpty(value) Then Cbc(name, value)
    End Sub
End Class

''' <summary>Hash helper shared by UBLXML and the portal stand-in.</summary>
Friend Module Hashing
    Function Sha256Base64(bytes As Byte()) As String
        Using sha = SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(bytes))
        End Using
    End Function
End Module
