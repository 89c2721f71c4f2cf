' Stand-in for ZatcaIntegrationSDK (the library of the e-invoice screens, not available here).
' This file holds the invoice data model that frmSalesEInvoiceX1 and frmCreditNoteEInvoice fill:
' Invoice with its nested parts (created by the constructors, since the callers never create
' them), InvoiceLine, AllowanceCharge, and the Result that UBLXML.GenerateInvoiceXML returns.
' Property names and their case follow the callers.

''' <summary>An invoice, credit note or debit note to be written as UBL 2.1 XML.</summary>
Public Class Invoice
    Public Property ID As String = ""
    ''' <summary>yyyy-MM-dd</summary>
    Public Property IssueDate As String = ""
    ''' <summary>HH:mm:ss</summary>
    Public Property IssueTime As String = ""
    Public Property invoiceTypeCode As New InvoiceTypeCode()
    Public Property DocumentCurrencyCode As String = "SAR"
    Public Property TaxCurrencyCode As String = "SAR"
    Public Property billingReference As New BillingReference()
    ''' <summary>The invoice counter value (ICV).</summary>
    Public Property AdditionalDocumentReferenceICV As New AdditionalDocumentReference()
    Public Property paymentmeans As New PaymentMeans()
    Public Property SupplierParty As New Party()
    Public Property CustomerParty As New Party()
    ''' <summary>Document-level allowances.</summary>
    Public Property allowanceCharges As New List(Of AllowanceCharge)()
    Public Property legalMonetaryTotal As New LegalMonetaryTotal()
    Public Property InvoiceLines As New List(Of InvoiceLine)()
End Class

''' <summary>Type code (388 invoice, 381 credit note, 383 debit note) and the name attribute
''' (0100000 standard, 0200000 simplified).</summary>
Public Class InvoiceTypeCode
    Public Property id As Integer
    Public Property Name As String = ""
End Class

Public Class BillingReference
    ''' <summary>Number of the invoice that a credit or debit note refers to.</summary>
    Public Property InvoiceDocumentReferenceID As String = ""
End Class

Public Class AdditionalDocumentReference
    Public Property UUID As Integer
End Class

Public Class PaymentMeans
    Public Property PaymentMeansCode As String = ""
    ''' <summary>For credit and debit notes: the reason of the note.</summary>
    Public Property InstructionNote As String = ""
End Class

''' <summary>Seller or buyer.</summary>
Public Class Party
    Public Property partyIdentification As New PartyIdentification()
    Public Property postalAddress As New PostalAddress()
    Public Property partyLegalEntity As New PartyLegalEntity()
    Public Property partyTaxScheme As New PartyTaxScheme()
End Class

Public Class PartyIdentification
    Public Property ID As String = ""
    Public Property schemeID As String = ""
End Class

Public Class PostalAddress
    Public Property StreetName As String = ""
    Public Property AdditionalStreetName As String = ""
    Public Property BuildingNumber As String = ""
    Public Property PlotIdentification As String = ""
    Public Property CitySubdivisionName As String = ""
    Public Property CityName As String = ""
    Public Property PostalZone As String = ""
    Public Property CountrySubentity As String = ""
    Public Property country As New Country()
End Class

Public Class Country
    Public Property IdentificationCode As String = ""
End Class

Public Class PartyLegalEntity
    Public Property RegistrationName As String = ""
End Class

Public Class PartyTaxScheme
    ''' <summary>VAT registration number.</summary>
    Public Property CompanyID As String = ""
End Class

Public Class LegalMonetaryTotal
    ''' <summary>Amount due. When left 0 the total incl. VAT computed from the lines is used.</summary>
    Public Property PayableAmount As Decimal
End Class

''' <summary>An allowance (discount) on the document or on a line.</summary>
Public Class AllowanceCharge
    Public Property AllowanceChargeReason As String = ""
    Public Property Amount As Decimal
    ''' <summary>Used for document-level allowances only.</summary>
    Public Property taxCategory As New TaxCategory()
End Class

Public Class TaxCategory
    ''' <summary>VAT category code (S, Z, E, O).</summary>
    Public Property ID As String = "S"
    Public Property Percent As Decimal
End Class

Public Class InvoiceLine
    Public Property InvoiceQuantity As Decimal
    Public Property item As New Item()
    Public Property price As New Price()
    ''' <summary>Line discount: the amount for the whole line, in the same VAT basis as the price.</summary>
    Public Property allowanceCharge As New AllowanceCharge()
    Public Property taxTotal As New TaxTotal()
End Class

Public Class Item
    Public Property Name As String = ""
    Public Property classifiedTaxCategory As New TaxCategory()
End Class

Public Class Price
    Public Property PriceAmount As Decimal
    ''' <summary>True when PriceAmount (and the line discount) include VAT.</summary>
    Public Property EncludingVat As Boolean
End Class

Public Class TaxTotal
    Public Property TaxSubtotal As New TaxSubtotal()
End Class

Public Class TaxSubtotal
    Public Property taxCategory As New TaxCategory()
End Class

''' <summary>What GenerateInvoiceXML returns.</summary>
Public Class Result
    Public Property IsValid As Boolean
    Public Property ErrorMessage As String = ""
    Public Property UUID As String = ""
    ''' <summary>Base64 of the SHA-256 of the XML bytes.</summary>
    Public Property InvoiceHash As String = ""
    ''' <summary>Hash of the previous document generated into the same directory.</summary>
    Public Property PIH As String = ""
    ''' <summary>Base64 of the XML bytes.</summary>
    Public Property EncodedInvoice As String = ""
End Class
