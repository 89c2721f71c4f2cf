' Lists sales invoices from SQL Server by date range and status, lets the user pick one, and sends
' it through ZatcaIntegrationSDK. The invoice is built as an SDK Invoice object, turned into XML
' by UBLXML, then submitted to the compliance invoice API. Clicking a row in DataGridView1 copies
' its header values into the form's fields and loads its items into DataGridView2. btnGenerate
' then reads those fields and rows, and fetches seller and buyer details through GetSellerData and
' GetCustomerData or GetCreditCustomerData. It writes the hash, UUID and PIH, and later a REPORTED
' or CLEARED status, back to InvoiceInfo. The fields are state shared between the click handlers,
' so a row must be clicked before generating, and ResetX and Reset clear that state again.
Imports System.Data.SqlClient
Imports System.IO
Imports ZatcaIntegrationSDK

Public Class frmSalesEInvoiceX1
    ''' <summary>
    ''' The seller fields are filled from the Company table by GetSellerData right before each
    ''' generation. The buyer fields come from GetCustomerData or GetCreditCustomerData, or are
    ''' blanked for an invoice with no customer. ResetX and Reset clear both groups after use.
    ''' </summary>
    Dim SellerBuildingNo, SellerStreetname, SellerCity, SellerDistrict, SellerTRN As String
    Dim SellerCRN, SellerPostalCode, SellerRegName, SellerPI As String
    Dim BuyerBuildingNo, BuyerStreetname, BuyerCity, BuyerDistrict, BuyerTRN As String
    Dim BuyerCRN, BuyerPostalCode, BuyerRegName, BuyerPI As String
    ''' <summary>
    ''' Header of the invoice picked in DataGridView1, copied in by DataGridView1_MouseClick and
    ''' read by btnGenerate_Click. InvoiceType picks the simplified or standard path, TaxType sets
    ''' EncludingVat on every line, and CustID together with CreditCustomerID decides where the
    ''' buyer details come from.
    ''' </summary>
    Dim InvoiceNo, TaxType, InvoiceType, CreditCustomerID As String
    Dim InvoiceDate As Date
    ''' <summary>
    ''' Set from grid cells 6, 8 and 13 when a row is clicked, and zeroed by ResetX and Reset.
    ''' </summary>
    Dim InvoiceTotal As Decimal = 0
    Dim BillDiscount As Decimal = 0
    Dim RoundOff As Decimal = 0
    ''' <summary>
    ''' Inv_ID of the selected row, parsed with Val so that a non-numeric cell gives 0; it is passed
    ''' to the SDK as AdditionalDocumentReferenceICV.UUID.
    ''' </summary>
    Dim InvoiceID As Integer
    Dim CustID As Integer
    Private Sub btnX1_Click(sender As Object, e As EventArgs) Handles btnX1.Click
        ' Lists invoices in the picker range whose Inv_Status is empty, so invoices already marked
        ' REPORTED or CLEARED by btnGenerate drop out. The UNION has three parts: invoices with
        ' neither customer key, whose name and contact are empty literals; invoices joined to
        ' Customer through CustID; and invoices joined to CreditCustomer through Member_ID. Every
        ' part returns the same thirteen columns in the order GetData expects. Order by 3 sorts by
        ' InvoiceDate, and UNION drops rows that are identical in every column.
        GetData("Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,'','',GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo where Member_ID='' and CustID=0 and InvoiceDate >=@d1 and InvoiceDate < @d2 and Inv_Status='' UNION Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,RTRIM(Customer.Name),RTRIM(Customer.ContactNo),GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo INNER JOIN Customer ON Customer.CC_ID=InvoiceInfo.CustID where Member_ID='' and InvoiceDate >=@d1 and InvoiceDate < @d2 and Inv_Status='' UNION Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,RTRIM(CreditCustomer.Name),RTRIM(CreditCustomer.ContactNo),GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo INNER JOIN CreditCustomer ON InvoiceInfo.Member_ID=CreditCustomer.CreditCustomerID where CustID=0 and InvoiceDate >=@d1 and InvoiceDate < @d2 and Inv_Status='' Order by 3")
    End Sub

    ''' <summary>
    ''' Handles btnReset despite its name and calls Reset, which clears the form without reloading
    ''' the list.
    ''' </summary>
    Private Sub GelButton1_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Reset()
    End Sub

    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        ' Three guards run in order before any work is done: a selected invoice, a non-empty OTP
        ' box, and an internet connection. Each failing guard shows a message and stops without
        ' touching the database or the SDK.
        If lblSelectedInvoice.Text = "" Then
            MessageBox.Show("Please select sales invoice from grid.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            If txtOTP.Text = "" Then
                MessageBox.Show("Please enter OTP.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtOTP.Focus()
            Else
                ' A False result stops here, before the wait cursor is set or any invoice field is
                ' read.
                If CheckForInternetConnection() = False Then
                    MessageBox.Show("Internet connection is not available.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    ' Any exception from building, saving or sending the invoice lands in the
                    ' Catch at the end. In that case ResetX is never reached, so the selection and
                    ' the loaded fields stay as they were.
                    Try
                        ' An exact match on the stored InvoiceType text picks the simplified path,
                        ' which reads ReportingStatus at the end. Any other value, including the
                        ' standard type or an empty string, falls to the Else path, which reads
                        ' ClearanceStatus.
                        If InvoiceType = "Simplified tax invoice/فاتورة ضريبية مبسطة" Then
                            'Generating Invoice XML
                            Me.Cursor = Cursors.WaitCursor
                            ' Timer1 restores the default cursor on its first Tick. The generation
                            ' below runs on the UI thread, so that Tick can only be handled after
                            ' this handler returns, and the wait cursor lasts for the whole run.
                            Timer1.Enabled = True
                            Dim objUblXml As UBLXML = New UBLXML()
                            Dim objInvoice As Invoice = New Invoice()
                            Dim objResult As New ZatcaIntegrationSDK.Result
                            'Fill Invoice Details  
                            objInvoice.ID = InvoiceNo
                            ' Date and time are both taken from the one InvoiceDate value, e.g. a
                            ' time of 14:05:09 gives IssueTime 14:05:09 and the date in yyyy-MM-dd
                            ' form. HH is the 24-hour clock, and MM is the month while mm would be
                            ' minutes.
                            objInvoice.IssueDate = InvoiceDate.ToString("yyyy-MM-dd")
                            objInvoice.IssueTime = InvoiceDate.ToString("HH:mm:ss")
                            ' Both paths use 388 as the type id and differ in the Name value set
                            ' on the next line.
                            objInvoice.invoiceTypeCode.id = 388
                            objInvoice.invoiceTypeCode.Name = "0200000"
                            objInvoice.DocumentCurrencyCode = "SAR" 'Constant
                            objInvoice.TaxCurrencyCode = "SAR"   'Constant
                            objInvoice.billingReference.InvoiceDocumentReferenceID = "" 'Only for debit and credit note. Previous Invoice No
                            objInvoice.AdditionalDocumentReferenceICV.UUID = InvoiceID 'number of Invoice InvoiceID in software
                            objInvoice.paymentmeans.PaymentMeansCode = "" 'constant
                            objInvoice.paymentmeans.InstructionNote = "Payment Notes"

                            'Fill Seller Details
                            GetSellerData()
                            ' GetSellerData runs just before these assignments. If it failed, its
                            ' message box has already been shown and the seller fields keep
                            ' whatever they held before the call.
                            objInvoice.SupplierParty.partyIdentification.ID = SellerCRN 'Seller CR NO
                            objInvoice.SupplierParty.partyIdentification.schemeID = "CRN" 'constant
                            objInvoice.SupplierParty.postalAddress.StreetName = SellerStreetname 'SEller Street Name
                            objInvoice.SupplierParty.postalAddress.AdditionalStreetName = "" 'Should be empty
                            objInvoice.SupplierParty.postalAddress.BuildingNumber = SellerBuildingNo 'Seller Building NO.
                            objInvoice.SupplierParty.postalAddress.PlotIdentification = SellerPI
                            objInvoice.SupplierParty.postalAddress.CityName = SellerCity
                            objInvoice.SupplierParty.postalAddress.PostalZone = SellerPostalCode
                            objInvoice.SupplierParty.postalAddress.CountrySubentity = SellerDistrict
                            objInvoice.SupplierParty.postalAddress.CitySubdivisionName = SellerDistrict
                            objInvoice.SupplierParty.postalAddress.country.IdentificationCode = "SA" 'constant
                            objInvoice.SupplierParty.partyLegalEntity.RegistrationName = SellerRegName 'legal Name
                            objInvoice.SupplierParty.partyTaxScheme.CompanyID = SellerTRN 'Seller TAX No(TRN)
                            'Customer Details
                            If CustID = 0 And CreditCustomerID = "" Then
                                ' Neither key being set means no customer record is linked to the
                                ' invoice, so the buyer identity and address go out empty.
                                BuyerBuildingNo = ""
                                BuyerCity = ""
                                BuyerCRN = ""
                                BuyerDistrict = ""
                                BuyerPostalCode = ""
                                BuyerRegName = ""
                                BuyerStreetname = ""
                                BuyerTRN = ""
                            ElseIf CustID <> 0 And CreditCustomerID = "" Then
                                ' CustID refers to a Customer row by CC_ID; if no row matches, all
                                ' buyer fields become blank.
                                GetCustomerData(CustID)
                            ElseIf CustID = 0 And CreditCustomerID <> "" Then
                                ' For credit sales, Member_ID holds the CreditCustomerID, and the
                                ' lookup uses that string key.
                                GetCreditCustomerData(CreditCustomerID)
                            End If
                            ' The buyer block is copied from the fields whichever branch ran
                            ' above. When both keys are set, no branch runs and the fields keep
                            ' their earlier values, which are blank after ResetX or Reset.
                            objInvoice.CustomerParty.partyIdentification.ID = BuyerCRN 'enter buyer CR NO
                            objInvoice.CustomerParty.partyIdentification.schemeID = "CRN" 'constant
                            objInvoice.CustomerParty.postalAddress.StreetName = BuyerStreetname 'Buyer street Name
                            objInvoice.CustomerParty.postalAddress.AdditionalStreetName = "" 'Should be empty
                            objInvoice.CustomerParty.postalAddress.BuildingNumber = BuyerBuildingNo 'Buyer Building NO
                            objInvoice.CustomerParty.postalAddress.PlotIdentification = BuyerPI
                            objInvoice.CustomerParty.postalAddress.CityName = BuyerCity
                            objInvoice.CustomerParty.postalAddress.PostalZone = BuyerPostalCode
                            objInvoice.CustomerParty.postalAddress.CountrySubentity = ""
                            objInvoice.CustomerParty.postalAddress.CitySubdivisionName = BuyerDistrict
                            objInvoice.CustomerParty.postalAddress.country.IdentificationCode = "SA" 'Constant
                            objInvoice.CustomerParty.partyLegalEntity.RegistrationName = BuyerRegName 'Buyer Legal Name
                            objInvoice.CustomerParty.partyTaxScheme.CompanyID = BuyerTRN 'Buyer TAX No(TRN)
                            'Invoice Items
                            Dim i As Integer
                            ' One SDK line is built for each row of DataGridView2.
                            ' DataGridView1_MouseClick filled that grid with name, quantity, rate,
                            ' discount percent, discount amount, VAT percent and VAT, in that
                            ' order. An empty grid gives an invoice with no lines, because the
                            ' loop body never runs when RowCount is 0.
                            For i = 0 To DataGridView2.RowCount - 1
                                Dim objInvoiceLine As New ZatcaIntegrationSDK.InvoiceLine()
                                ' The quantity cell object is assigned as it is and converted
                                ' implicitly. The name's ToString throws on an empty cell, and the
                                ' outer Catch reports it.
                                objInvoiceLine.InvoiceQuantity = DataGridView2.Rows(i).Cells(1).Value
                                objInvoiceLine.item.Name = DataGridView2.Rows(i).Cells(0).Value.ToString
                                objInvoiceLine.item.classifiedTaxCategory.ID = "S" 'Constant
                                ' Val reads the leading number of the cell and ToString("F")
                                ' formats it with the culture's default number of decimals. For
                                ' example, a VAT of 15 becomes "15.00" under two-decimal settings,
                                ' and a non-numeric cell gives "0.00". The same percent is written
                                ' to the item category and to the line tax subtotal.
                                objInvoiceLine.item.classifiedTaxCategory.Percent = Val(DataGridView2.Rows(i).Cells(5).Value).ToString("F")
                                ' Only the exact text Inclusive marks the rate as VAT-inclusive.
                                ' Exclusive, an empty string or any other spelling gives False.
                                If TaxType = "Inclusive" Then
                                    objInvoiceLine.price.EncludingVat = True
                                Else
                                    objInvoiceLine.price.EncludingVat = False
                                End If
                                ' Cell 2, the sales rate, becomes the unit price. Cell 4, the
                                ' discount amount rather than the percent in cell 3, becomes the
                                ' line allowance.
                                objInvoiceLine.price.PriceAmount = Val(DataGridView2.Rows(i).Cells(2).Value).ToString("F") 'Rate
                                objInvoiceLine.allowanceCharge.AllowanceChargeReason = "discount" 'Constant
                                objInvoiceLine.allowanceCharge.Amount = Val(DataGridView2.Rows(i).Cells(4).Value).ToString("F") 'Discount
                                objInvoiceLine.taxTotal.TaxSubtotal.taxCategory.ID = "S" 'Constant
                                objInvoiceLine.taxTotal.TaxSubtotal.taxCategory.Percent = Val(DataGridView2.Rows(i).Cells(5).Value).ToString("F") 'Vat % Rate
                                objInvoice.InvoiceLines.Add(objInvoiceLine)
                            Next
                            ' The finished Invoice object and the working directory go to
                            ' GenerateInvoiceXML. The returned Result carries the validity flag,
                            ' an error message, the hash, UUID and PIH, and the encoded invoice
                            ' used below.
                            objResult = objUblXml.GenerateInvoiceXML(objInvoice, Directory.GetCurrentDirectory)
                            If objResult.IsValid Then
                                ' The hash, UUID and PIH are saved before any network call, so
                                ' they stay in InvoiceInfo even when the compliance calls below
                                ' fail. ClearAllPools empties the connection pools before the
                                ' fresh connection opens.
                                SqlConnection.ClearAllPools()
                                con = New SqlConnection(cs)
                                con.Open()
                                ' The row is matched by InvoiceNo, so every InvoiceInfo row with
                                ' that number gets the same three values.
                                Dim s As String = "Update InvoiceInfo set InvoiceHash=@d1, UUID=@d3,PIH=@d5 where InvoiceNo=@d7"
                                cmd = New SqlCommand(s)
                                cmd.Parameters.AddWithValue("@d1", objResult.InvoiceHash)
                                cmd.Parameters.AddWithValue("@d3", objResult.UUID)
                                cmd.Parameters.AddWithValue("@d5", objResult.PIH)
                                cmd.Parameters.AddWithValue("@d7", InvoiceNo)
                                cmd.Connection = con
                                cmd.CommandTimeout = 0
                                cmd.ExecuteNonQuery()
                                con.Close()
                            Else
                                ' An invalid result stops here, before any API call. ResetX is
                                ' skipped, so the same invoice stays selected and can be generated
                                ' again.
                                MessageBox.Show(objResult.ErrorMessage)
                                Exit Sub
                            End If
                            ' The request logic is created in developer mode. The same object
                            ' first obtains a compliance CSID and then submits the invoice with
                            ' the token and secret from that response.
                            Dim requestLogic As New ZatcaIntegrationSDK.BLL.ApiRequestLogic(ZatcaIntegrationSDK.APIHelper.Mode.developer)
                            Dim objcompCsidResponse As New ZatcaIntegrationSDK.HelperContracts.ComplianceCsrResponse
                            Dim objinvRequest As ZatcaIntegrationSDK.HelperContracts.InvoiceReportingRequest = New ZatcaIntegrationSDK.HelperContracts.InvoiceReportingRequest

                            ' The OTP is sent as typed, less outer blanks, so "0123" stays "0123".
                            objcompCsidResponse = requestLogic.GetComplianceCSIDAPI(txtOTP.Text.Trim(), "", Directory.GetCurrentDirectory)
                            ' An empty ErrorMessage is the success test for each API step; a
                            ' non-empty one is shown and the next step is skipped.
                            If String.IsNullOrEmpty(objcompCsidResponse.ErrorMessage) Then
                                ' The request carries the encoded invoice, hash and UUID from the
                                ' same Result whose values were just stored, so the database and
                                ' the submission agree.
                                objinvRequest.invoice = objResult.EncodedInvoice
                                objinvRequest.invoiceHash = objResult.InvoiceHash
                                objinvRequest.uuid = objResult.UUID
                                Dim objrepResponse As ZatcaIntegrationSDK.HelperContracts.InvoiceReportingResponse
                                objrepResponse = requestLogic.CallComplianceInvoiceAPI(objcompCsidResponse.BinarySecurityToken, objcompCsidResponse.Secret, objinvRequest)

                                ' The reporting status is shown whatever its text is, but only
                                ' REPORTED or Reported, matched exactly, updates the database.
                                If String.IsNullOrEmpty(objrepResponse.ErrorMessage) Then
                                    MessageBox.Show(objrepResponse.ReportingStatus, "Zatca Portal", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    ' Setting Inv_Status removes the invoice from the pending list
                                    ' loaded by btnX1, whose filter is an empty Inv_Status.
                                    If objrepResponse.ReportingStatus = "REPORTED" Or objrepResponse.ReportingStatus = "Reported" Then
                                        con = New SqlConnection(cs)
                                        con.Open()
                                        Dim s As String = "Update InvoiceInfo set Inv_Status='REPORTED' where InvoiceNo=@d1"
                                        cmd = New SqlCommand(s)
                                        cmd.Parameters.AddWithValue("@d1", InvoiceNo)
                                        cmd.Connection = con
                                        cmd.CommandTimeout = 0
                                        cmd.ExecuteNonQuery()
                                        con.Close()
                                    End If
                                Else
                                    MessageBox.Show(objrepResponse.ErrorMessage)
                                End If
                            Else
                                MessageBox.Show(objcompCsidResponse.ErrorMessage)
                            End If

                            ' ResetX runs both after success and after API errors, clearing the
                            ' selection and reloading the full list. Only the Exit Sub above or an
                            ' exception skips it.
                            ResetX()
                        Else
                            'Generating Invoice XML
                            Me.Cursor = Cursors.WaitCursor
                            ' The standard path runs the same steps as the simplified one. It
                            ' differs in the type Name value, in leaving the seller's
                            ' CountrySubentity empty, in the OTP argument, and in reading
                            ' ClearanceStatus instead of ReportingStatus.
                            Timer1.Enabled = True
                            Dim objUblXml As UBLXML = New UBLXML()
                            Dim objInvoice As Invoice = New Invoice()
                            Dim objResult As New ZatcaIntegrationSDK.Result
                            'Fill Invoice Details  
                            objInvoice.ID = InvoiceNo
                            objInvoice.IssueDate = InvoiceDate.ToString("yyyy-MM-dd")
                            objInvoice.IssueTime = InvoiceDate.ToString("HH:mm:ss")
                            objInvoice.invoiceTypeCode.id = 388
                            objInvoice.invoiceTypeCode.Name = "0100000"
                            objInvoice.DocumentCurrencyCode = "SAR" 'Constant
                            objInvoice.TaxCurrencyCode = "SAR"   'Constant
                            objInvoice.billingReference.InvoiceDocumentReferenceID = "" 'Only for debit and credit note. Previous Invoice No
                            objInvoice.AdditionalDocumentReferenceICV.UUID = InvoiceID 'number of Invoice InvoiceID in software
                            objInvoice.paymentmeans.PaymentMeansCode = "" 'constant
                            objInvoice.paymentmeans.InstructionNote = "Payment Notes"

                            'Fill Seller Details
                            GetSellerData()
                            objInvoice.SupplierParty.partyIdentification.ID = SellerCRN 'Seller CR NO
                            objInvoice.SupplierParty.partyIdentification.schemeID = "CRN" 'constant
                            objInvoice.SupplierParty.postalAddress.StreetName = SellerStreetname 'SEller Street Name
                            objInvoice.SupplierParty.postalAddress.AdditionalStreetName = "" 'Should be empty
                            objInvoice.SupplierParty.postalAddress.BuildingNumber = SellerBuildingNo 'Seller Building NO.
                            objInvoice.SupplierParty.postalAddress.PlotIdentification = SellerPI
                            objInvoice.SupplierParty.postalAddress.CityName = SellerCity
                            objInvoice.SupplierParty.postalAddress.PostalZone = SellerPostalCode
                            objInvoice.SupplierParty.postalAddress.CountrySubentity = ""
                            objInvoice.SupplierParty.postalAddress.CitySubdivisionName = SellerDistrict
                            objInvoice.SupplierParty.postalAddress.country.IdentificationCode = "SA" 'constant
                            objInvoice.SupplierParty.partyLegalEntity.RegistrationName = SellerRegName 'legal Name
                            objInvoice.SupplierParty.partyTaxScheme.CompanyID = SellerTRN 'Seller TAX No(TRN)
                            'Customer Details
                            If CustID = 0 And CreditCustomerID = "" Then
                                BuyerBuildingNo = ""
                                BuyerCity = ""
                                BuyerCRN = ""
                                BuyerDistrict = ""
                                BuyerPostalCode = ""
                                BuyerRegName = ""
                                BuyerStreetname = ""
                                BuyerTRN = ""
                            ElseIf CustID <> 0 And CreditCustomerID = "" Then
                                GetCustomerData(CustID)
                            ElseIf CustID = 0 And CreditCustomerID <> "" Then
                                GetCreditCustomerData(CreditCustomerID)
                            End If
                            objInvoice.CustomerParty.partyIdentification.ID = BuyerCRN 'enter buyer CR NO
                            objInvoice.CustomerParty.partyIdentification.schemeID = "CRN" 'constant
                            objInvoice.CustomerParty.postalAddress.StreetName = BuyerStreetname 'Buyer street Name
                            objInvoice.CustomerParty.postalAddress.AdditionalStreetName = "" 'Should be empty
                            objInvoice.CustomerParty.postalAddress.BuildingNumber = BuyerBuildingNo 'Buyer Building NO
                            objInvoice.CustomerParty.postalAddress.PlotIdentification = BuyerPI
                            objInvoice.CustomerParty.postalAddress.CityName = BuyerCity
                            objInvoice.CustomerParty.postalAddress.PostalZone = BuyerPostalCode
                            objInvoice.CustomerParty.postalAddress.CountrySubentity = ""
                            objInvoice.CustomerParty.postalAddress.CitySubdivisionName = BuyerDistrict
                            objInvoice.CustomerParty.postalAddress.country.IdentificationCode = "SA" 'Constant
                            objInvoice.CustomerParty.partyLegalEntity.RegistrationName = BuyerRegName 'Buyer Legal Name
                            objInvoice.CustomerParty.partyTaxScheme.CompanyID = BuyerTRN 'Buyer TAX No(TRN)
                            'Invoice Items
                            Dim i As Integer
                            For i = 0 To DataGridView2.RowCount - 1
                                Dim objInvoiceLine As New ZatcaIntegrationSDK.InvoiceLine()
                                objInvoiceLine.InvoiceQuantity = DataGridView2.Rows(i).Cells(1).Value
                                objInvoiceLine.item.Name = DataGridView2.Rows(i).Cells(0).Value.ToString
                                objInvoiceLine.item.classifiedTaxCategory.ID = "S" 'Constant
                                objInvoiceLine.item.classifiedTaxCategory.Percent = Val(DataGridView2.Rows(i).Cells(5).Value).ToString("F")
                                If TaxType = "Inclusive" Then
                                    objInvoiceLine.price.EncludingVat = True
                                Else
                                    objInvoiceLine.price.EncludingVat = False
                                End If
                                objInvoiceLine.price.PriceAmount = Val(DataGridView2.Rows(i).Cells(2).Value).ToString("F") 'Rate
                                objInvoiceLine.allowanceCharge.AllowanceChargeReason = "discount" 'Constant
                                objInvoiceLine.allowanceCharge.Amount = Val(DataGridView2.Rows(i).Cells(4).Value).ToString("F") 'Discount
                                objInvoiceLine.taxTotal.TaxSubtotal.taxCategory.ID = "S" 'Constant
                                objInvoiceLine.taxTotal.TaxSubtotal.taxCategory.Percent = Val(DataGridView2.Rows(i).Cells(5).Value).ToString("F") 'Vat % Rate
                                objInvoice.InvoiceLines.Add(objInvoiceLine)
                            Next
                            objResult = objUblXml.GenerateInvoiceXML(objInvoice, Directory.GetCurrentDirectory)
                            If objResult.IsValid Then
                                SqlConnection.ClearAllPools()
                                con = New SqlConnection(cs)
                                con.Open()
                                Dim s As String = "Update InvoiceInfo set InvoiceHash=@d1, UUID=@d3,PIH=@d5 where InvoiceNo=@d7"
                                cmd = New SqlCommand(s)
                                cmd.Parameters.AddWithValue("@d1", objResult.InvoiceHash)
                                cmd.Parameters.AddWithValue("@d3", objResult.UUID)
                                cmd.Parameters.AddWithValue("@d5", objResult.PIH)
                                cmd.Parameters.AddWithValue("@d7", InvoiceNo)
                                cmd.Connection = con
                                cmd.CommandTimeout = 0
                                cmd.ExecuteNonQuery()
                                con.Close()
                            Else
                                MessageBox.Show(objResult.ErrorMessage)
                                Exit Sub
                            End If
                            Dim requestLogic As New ZatcaIntegrationSDK.BLL.ApiRequestLogic(ZatcaIntegrationSDK.APIHelper.Mode.developer)
                            Dim objcompCsidResponse As New ZatcaIntegrationSDK.HelperContracts.ComplianceCsrResponse
                            Dim objinvRequest As ZatcaIntegrationSDK.HelperContracts.InvoiceReportingRequest = New ZatcaIntegrationSDK.HelperContracts.InvoiceReportingRequest

                            ' This path passes the literal "12345" instead of the text box value.
                            ' The empty-OTP guard above still requires the box to be filled.
                            objcompCsidResponse = requestLogic.GetComplianceCSIDAPI("12345", "", Directory.GetCurrentDirectory)
                            If String.IsNullOrEmpty(objcompCsidResponse.ErrorMessage) Then
                                objinvRequest.invoice = objResult.EncodedInvoice
                                objinvRequest.invoiceHash = objResult.InvoiceHash
                                objinvRequest.uuid = objResult.UUID
                                Dim objrepResponse As ZatcaIntegrationSDK.HelperContracts.InvoiceReportingResponse
                                objrepResponse = requestLogic.CallComplianceInvoiceAPI(objcompCsidResponse.BinarySecurityToken, objcompCsidResponse.Secret, objinvRequest)

                                If String.IsNullOrEmpty(objrepResponse.ErrorMessage) Then
                                    ' The clearance status is shown first in any case. Only
                                    ' CLEARED or Cleared, matched exactly, sets Inv_Status to
                                    ' CLEARED and takes the invoice off the pending list.
                                    MessageBox.Show(objrepResponse.ClearanceStatus, "Zatca Portal", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    If objrepResponse.ClearanceStatus = "CLEARED" Or objrepResponse.ClearanceStatus = "Cleared" Then
                                        con = New SqlConnection(cs)
                                        con.Open()
                                        Dim s As String = "Update InvoiceInfo set Inv_Status='CLEARED' where InvoiceNo=@d1"
                                        cmd = New SqlCommand(s)
                                        cmd.Parameters.AddWithValue("@d1", InvoiceNo)
                                        cmd.Connection = con
                                        cmd.CommandTimeout = 0
                                        cmd.ExecuteNonQuery()
                                        con.Close()
                                    End If
                                Else
                                    MessageBox.Show(objrepResponse.ErrorMessage)
                                End If
                            Else
                                MessageBox.Show(objcompCsidResponse.ErrorMessage)
                            End If

                            ResetX()
                        End If
                    Catch ex As Exception
                        ' Errors from the SDK, the database or the row values are shown here.
                        ' Timer1 still restores the cursor, and the selection is kept.
                        MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            End If
        End If
    End Sub

    Private Sub DataGridView1_MouseClick(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseClick
        Try
            ' SelectedRows(0) needs a selected row. A click that leaves rows but no selection
            ' throws before any field is set, and the Catch shows the error.
            If DataGridView1.Rows.Count > 0 Then
                With DataGridView1.SelectedRows(0)
                    ' From index 3 on, cell indexes are one higher than the query columns, because
                    ' GetData adds the date twice. Cells 2 and 3 both hold InvoiceDate, so
                    ' GrandTotal is cell 6, DiscAmt 8, TaxType 9, CustID 10, Member_ID 11, Inv_ID
                    ' 12 and RoundOff 13.
                    InvoiceType = .Cells(0).Value.ToString
                    InvoiceNo = .Cells(1).Value.ToString
                    lblSelectedInvoice.Text = .Cells(1).Value.ToString
                    ' These values are assigned with implicit conversion; a DBNull date or a
                    ' non-numeric total throws and is reported by the Catch.
                    InvoiceDate = .Cells(2).Value
                    InvoiceTotal = .Cells(6).Value
                    BillDiscount = .Cells(8).Value
                    TaxType = .Cells(9).Value.ToString
                    ' CustID is an Integer, so the text is converted back implicitly, e.g. "0"
                    ' becomes 0. CreditCustomerID keeps the trimmed Member_ID text, and an empty
                    ' string means no credit customer.
                    CustID = .Cells(10).Value.ToString
                    CreditCustomerID = .Cells(11).Value.ToString
                    InvoiceID = CInt(Val(.Cells(12).Value))
                    RoundOff = .Cells(13).Value
                    'Load the invoice items
                    Me.Cursor = Cursors.WaitCursor
                    Timer1.Enabled = True

                    ' The items are read fresh from the database on every click, so the second
                    ' grid matches the row just clicked.
                    SqlConnection.ClearAllPools()
                    con = New SqlConnection(cs)
                    con.Open()
                    ' The query joins the invoice header to its product rows by INV_ID and to
                    ' Product for the name. Lines with Qty 0 or less are left out, DISTINCT merges
                    ' lines that are identical in all seven columns, and the result is ordered by
                    ' product name.
                    cmd = New SqlCommand("select distinct RTRIM(ProductName),Qty,SalesRate,DiscountPer,Discount,VATPer,VAT from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.INV_ID=Invoice_Product.InvoiceID INNER JOIN Product On Product.PID=Invoice_product.ProductID where InvoiceNo=@d1 and Qty > 0 order by 1", con)

                    cmd.Parameters.AddWithValue("@d1", InvoiceNo)
                    cmd.CommandTimeout = 0
                    ' CloseConnection ties the connection to the reader; con.Close below closes it
                    ' once all rows have been read.
                    rdr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                    ' The item grid is cleared only after the reader opens, so a failed query
                    ' leaves the previous items on screen.
                    DataGridView2.Rows.Clear()
                    While rdr.Read = True
                        ' The ampersand is replaced first so that the entities added by the later
                        ' replacements are not escaped again. For example, A&B<1 becomes
                        ' A&amp;B&lt;1. The escaped text is what the grid shows and what becomes
                        ' the line item name.
                        DataGridView2.Rows.Add(rdr.GetValue(0).ToString.Replace("&", "&amp;").Replace("'", "&apos;").Replace("""", "&quot;").Replace(">", "&gt;").Replace("<", "&lt;"), rdr.Item(1), rdr.Item(2), rdr.Item(3), rdr.Item(4), rdr.Item(5), rdr.Item(6))
                    End While

                    con.Close()
                End With
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnRSTI_Click(sender As Object, e As EventArgs) Handles btnRSTI.Click
        ' Same three-part query as btnX1, but it lists invoices whose Inv_Status is Reported.
        GetData("Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,'','',GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo where Member_ID='' and CustID=0 and InvoiceDate >=@d1 and InvoiceDate < @d2 and Inv_Status='Reported' UNION Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,RTRIM(Customer.Name),RTRIM(Customer.ContactNo),GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo INNER JOIN Customer ON Customer.CC_ID=InvoiceInfo.CustID where Member_ID='' and InvoiceDate >=@d1 and InvoiceDate < @d2 and Inv_Status='Reported' UNION Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,RTRIM(CreditCustomer.Name),RTRIM(CreditCustomer.ContactNo),GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo INNER JOIN CreditCustomer ON InvoiceInfo.Member_ID=CreditCustomer.CreditCustomerID where CustID=0 and InvoiceDate >=@d1 and InvoiceDate < @d2 and Inv_Status='Reported' Order by 3")
    End Sub

    Private Sub btnCSTIX_Click(sender As Object, e As EventArgs) Handles btnCSTIX.Click
        ' Same three-part query as btnX1, but it lists invoices whose Inv_Status is Cleared.
        GetData("Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,'','',GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo where Member_ID='' and CustID=0 and InvoiceDate >=@d1 and InvoiceDate < @d2 and Inv_Status='Cleared' UNION Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,RTRIM(Customer.Name),RTRIM(Customer.ContactNo),GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo INNER JOIN Customer ON Customer.CC_ID=InvoiceInfo.CustID where Member_ID='' and InvoiceDate >=@d1 and InvoiceDate < @d2 and Inv_Status='Cleared' UNION Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,RTRIM(CreditCustomer.Name),RTRIM(CreditCustomer.ContactNo),GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo INNER JOIN CreditCustomer ON InvoiceInfo.Member_ID=CreditCustomer.CreditCustomerID where CustID=0 and InvoiceDate >=@d1 and InvoiceDate < @d2 and Inv_Status='Cleared' Order by 3")
    End Sub

    Private Sub btnSTIX_Click(sender As Object, e As EventArgs) Handles btnSTIX.Click
        ' Lists invoices of every status for the standard invoice type within the range. The N
        ' prefix makes the literal Unicode, so the non-Latin part of the stored type text can
        ' match.
        GetData("Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,'','',GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo where Member_ID='' and CustID=0 and InvoiceDate >=@d1 and InvoiceDate < @d2 and InvoiceType=N'Standard tax invoice/فاتورة ضريبية قياسية' UNION Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,RTRIM(Customer.Name),RTRIM(Customer.ContactNo),GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo INNER JOIN Customer ON Customer.CC_ID=InvoiceInfo.CustID where Member_ID='' and InvoiceDate >=@d1 and InvoiceDate < @d2 and InvoiceType=N'Standard tax invoice/فاتورة ضريبية قياسية' UNION Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,RTRIM(CreditCustomer.Name),RTRIM(CreditCustomer.ContactNo),GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo INNER JOIN CreditCustomer ON InvoiceInfo.Member_ID=CreditCustomer.CreditCustomerID where CustID=0 and InvoiceDate >=@d1 and InvoiceDate < @d2 and InvoiceType=N'Standard tax invoice/فاتورة ضريبية قياسية' Order by 3")
    End Sub

    Private Sub btnSTI_Click(sender As Object, e As EventArgs) Handles btnSTI.Click
        ' Same as btnSTIX, but for the simplified invoice type text that btnGenerate tests for.
        GetData("Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,'','',GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo where Member_ID='' and CustID=0 and InvoiceDate >=@d1 and InvoiceDate < @d2 and InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' UNION Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,RTRIM(Customer.Name),RTRIM(Customer.ContactNo),GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo INNER JOIN Customer ON Customer.CC_ID=InvoiceInfo.CustID where Member_ID='' and InvoiceDate >=@d1 and InvoiceDate < @d2 and InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' UNION Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,RTRIM(CreditCustomer.Name),RTRIM(CreditCustomer.ContactNo),GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo INNER JOIN CreditCustomer ON InvoiceInfo.Member_ID=CreditCustomer.CreditCustomerID where CustID=0 and InvoiceDate >=@d1 and InvoiceDate < @d2 and InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' Order by 3")
    End Sub

    ''' <summary>
    ''' The Tick resets the cursor and disables the timer, so each wait cursor paired with
    ''' Timer1.Enabled = True lasts until the UI thread is free and one interval has passed.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Cursor = Cursors.Default
        Timer1.Enabled = False
    End Sub
    Sub GetData(ByVal str As String)
        Try
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True

            SqlConnection.ClearAllPools()
            con = New SqlConnection(cs)
            con.Open()
            cmd = New SqlCommand(str, con)

            ' The From bound is the picker's date at midnight and the To bound is the next
            ' midnight, used with < in the queries, so the whole To day is included. For a To day
            ' D, the upper bound is D+1 at 00:00, which still takes an invoice at 23:59 on D.
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            DataGridView1.Rows.Clear()
            DataGridView2.Rows.Clear()
            lblSelectedInvoice.Text = ""
            While rdr.Read = True
                ' Item(2) is added twice, which shifts every later cell by one, as the selection
                ' handler expects.
                DataGridView1.Rows.Add(rdr.Item(0), rdr.Item(1), rdr.Item(2), rdr.Item(2), rdr.Item(3), rdr.Item(4), rdr.Item(5), rdr.Item(6), rdr.Item(7), rdr.Item(8), rdr.Item(9), rdr.Item(10), rdr.Item(11), rdr.Item(12))
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAllInvoices_Click(sender As Object, e As EventArgs) Handles btnAllInvoices.Click
        ' The same query with no status or type filter; ResetX reloads the list through this
        ' button.
        GetData("Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,'','',GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo where Member_ID='' and CustID=0 and InvoiceDate >=@d1 and InvoiceDate < @d2 UNION Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,RTRIM(Customer.Name),RTRIM(Customer.ContactNo),GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo INNER JOIN Customer ON Customer.CC_ID=InvoiceInfo.CustID where Member_ID='' and InvoiceDate >=@d1 and InvoiceDate < @d2 UNION Select RTRIM(InvoiceType),RTRIM(InvoiceNo),InvoiceDate,RTRIM(CreditCustomer.Name),RTRIM(CreditCustomer.ContactNo),GrandTotal,RTRIM(Inv_Status),DiscAmt,RTRIM(TaxType),CustID,RTRIM(Member_ID),Inv_ID,RoundOff from InvoiceInfo INNER JOIN CreditCustomer ON InvoiceInfo.Member_ID=CreditCustomer.CreditCustomerID where CustID=0 and InvoiceDate >=@d1 and InvoiceDate < @d2 Order by 3")
    End Sub
    ''' <summary>
    ''' Clears all per-invoice state after a generation attempt and reloads the full list for the
    ''' current date range, leaving the date pickers as they are. An empty OTP box is refilled with
    ''' the fixed default first.
    ''' </summary>
    Sub ResetX()
        If txtOTP.Text = "" Then
            txtOTP.Text = "12345"
        End If
        SellerBuildingNo = "" : SellerCity = "" : SellerCRN = "" : SellerDistrict = "" : SellerPostalCode = "" : SellerRegName = "" : SellerStreetname = "" : SellerTRN = "" : SellerPI = ""
        BuyerBuildingNo = "" : BuyerCity = "" : BuyerCRN = "" : BuyerDistrict = "" : BuyerPostalCode = "" : BuyerRegName = "" : BuyerStreetname = "" : BuyerTRN = "" : BuyerPI = ""
        InvoiceDate = Today : InvoiceNo = "" : TaxType = "" : InvoiceType = "" : CustID = 0 : InvoiceTotal = 0 : BillDiscount = 0 : CreditCustomerID = ""
        InvoiceID = 0 : lblSelectedInvoice.Text = "" : RoundOff = 0
        DataGridView2.Rows.Clear()
        ' PerformClick runs GetData with the unfiltered query, which also empties DataGridView1
        ' and the selected-invoice label before refilling the list.
        btnAllInvoices.PerformClick()
    End Sub
    ''' <summary>
    ''' Clears the same state as ResetX, also sets both date pickers to today and empties both
    ''' grids, but reloads nothing. The list stays empty until a list button is clicked.
    ''' </summary>
    Sub Reset()
        dtpDateFrom.Value = Today
        dtpDateTo.Value = Today
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        If txtOTP.Text = "" Then
            txtOTP.Text = "12345"
        End If
        SellerBuildingNo = "" : SellerCity = "" : SellerCRN = "" : SellerDistrict = "" : SellerPostalCode = "" : SellerRegName = "" : SellerStreetname = "" : SellerTRN = "" : SellerPI = ""
        BuyerBuildingNo = "" : BuyerCity = "" : BuyerCRN = "" : BuyerDistrict = "" : BuyerPostalCode = "" : BuyerRegName = "" : BuyerStreetname = "" : BuyerTRN = "" : BuyerPI = ""
        InvoiceDate = Today : InvoiceNo = "" : TaxType = "" : InvoiceType = "" : CustID = 0 : InvoiceTotal = 0 : BillDiscount = 0 : CreditCustomerID = ""
        lblSelectedInvoice.Text = "" : InvoiceID = 0 : RoundOff = 0
    End Sub

    ''' <summary>
    ''' Draws the 1-based row number in the row header after each row paints, e.g. row index 9 shows
    ''' 10. The header only grows, to the text width plus 20 pixels, and never shrinks when fewer
    ''' digits are needed.
    ''' </summary>
    Private Sub DataGridView1_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim strRowNumber As String = (e.RowIndex + 1).ToString()
        Dim size As SizeF = e.Graphics.MeasureString(strRowNumber, Me.Font)
        If DataGridView1.RowHeadersWidth < Convert.ToInt32(size.Width + 20) Then
            DataGridView1.RowHeadersWidth = Convert.ToInt32(size.Width + 20)
        End If
        Dim b As Brush = SystemBrushes.ControlText
        ' The number starts 15 pixels in from the row's left edge and is centred vertically by
        ' halving the spare height.
        e.Graphics.DrawString(strRowNumber, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2))
    End Sub
    ''' <summary>
    ''' Reads the seller's details from the first row the Company query returns; if there is no row,
    ''' every seller field is blanked. Errors are shown and swallowed, so btnGenerate goes on with
    ''' whatever seller values are held.
    ''' </summary>
    Sub GetSellerData()
        Try
            con = New SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand
            ' PinCode becomes the seller postal code and TIN the seller tax number. The GetValue
            ' indexes below depend on this column order.
            cmd.CommandText = "SELECT RTRIM(RegName),RTRIM(BuildingNo),RTRIM(StreetName),RTRIM(City1),RTRIM(District),RTRIM(PinCode),RTRIM(TIN),RTRIM(CRN),RTRIM(PI) from Company"
            rdr = cmd.ExecuteReader
            If rdr.Read = True Then
                SellerRegName = rdr.GetValue(0).ToString
                SellerBuildingNo = rdr.GetValue(1).ToString
                SellerStreetname = rdr.GetValue(2).ToString
                SellerCity = rdr.GetValue(3).ToString
                SellerDistrict = rdr.GetValue(4).ToString
                SellerPostalCode = rdr.GetValue(5).ToString
                SellerTRN = rdr.GetValue(6).ToString
                SellerCRN = rdr.GetValue(7).ToString
                SellerPI = rdr.GetValue(8).ToString

            Else
                SellerBuildingNo = "" : SellerCity = "" : SellerCRN = "" : SellerDistrict = "" : SellerPostalCode = "" : SellerRegName = "" : SellerStreetname = "" : SellerTRN = "" : SellerPI = ""
            End If
            If rdr Is Nothing Then
            Else
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up a Customer by CC_ID and fills every buyer field, including BuyerPI. If no row
    ''' matches, they are all blanked. Errors are shown and swallowed, so generation goes on.
    ''' </summary>
    Sub GetCustomerData(ByVal id As Integer)
        Try
            con = New SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand
            ' The Address column is read into BuyerBuildingNo, so the building number sent for a
            ' customer comes from Address.
            cmd.CommandText = "SELECT RTRIM(RegName),RTRIM(Address),RTRIM(StreetName),RTRIM(City),RTRIM(District),RTRIM(PostalCode),RTRIM(TRN),RTRIM(CRN),RTRIM(PI) from Customer where CC_ID=@d1"
            cmd.Parameters.AddWithValue("@d1", id)
            Dim rd As SqlDataReader
            rd = cmd.ExecuteReader
            If rd.Read = True Then
                BuyerRegName = rd.GetValue(0).ToString
                BuyerBuildingNo = rd.GetValue(1).ToString
                BuyerStreetname = rd.GetValue(2).ToString
                BuyerCity = rd.GetValue(3).ToString
                BuyerDistrict = rd.GetValue(4).ToString
                BuyerPostalCode = rd.GetValue(5).ToString
                BuyerTRN = rd.GetValue(6).ToString
                BuyerCRN = rd.GetValue(7).ToString
                BuyerPI = rd.GetValue(8).ToString
            Else
                BuyerBuildingNo = "" : BuyerCity = "" : BuyerCRN = "" : BuyerDistrict = "" : BuyerPostalCode = "" : BuyerRegName = "" : BuyerStreetname = "" : BuyerTRN = "" : BuyerPI = ""
            End If
            If rd Is Nothing Then
            Else
                rd.Close()
            End If
            If con.State = ConnectionState.Open Then con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Works like GetCustomerData, but for a credit customer keyed by the CreditCustomerID string
    ''' taken from Member_ID; Address again feeds BuyerBuildingNo.
    ''' </summary>
    Sub GetCreditCustomerData(ByVal id As String)
        Try
            con = New SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandText = "SELECT RTRIM(RegName),RTRIM(Address),RTRIM(StreetName),RTRIM(City),RTRIM(District),RTRIM(PostalCode),RTRIM(TRN),RTRIM(CRN),RTRIM(PI) from CreditCustomer where CreditCustomerID=@d1"
            cmd.Parameters.AddWithValue("@d1", id)
            Dim rd As SqlDataReader
            rd = cmd.ExecuteReader
            If rd.Read = True Then
                BuyerRegName = rd.GetValue(0).ToString
                BuyerBuildingNo = rd.GetValue(1).ToString
                BuyerStreetname = rd.GetValue(2).ToString
                BuyerCity = rd.GetValue(3).ToString
                BuyerDistrict = rd.GetValue(4).ToString
                BuyerPostalCode = rd.GetValue(5).ToString
                BuyerTRN = rd.GetValue(6).ToString
                BuyerCRN = rd.GetValue(7).ToString
                BuyerPI = rd.GetValue(8).ToString
            Else
                BuyerBuildingNo = "" : BuyerCity = "" : BuyerCRN = "" : BuyerDistrict = "" : BuyerPostalCode = "" : BuyerRegName = "" : BuyerStreetname = "" : BuyerTRN = "" : BuyerPI = ""
            End If
            If rd Is Nothing Then
            Else
                rd.Close()
            End If
            If con.State = ConnectionState.Open Then con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same row numbering and header widening as DataGridView1_RowPostPaint, applied to
    ''' the item grid.
    ''' </summary>
    Private Sub DataGridView2_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles DataGridView2.RowPostPaint
        Dim strRowNumber As String = (e.RowIndex + 1).ToString()
        Dim size As SizeF = e.Graphics.MeasureString(strRowNumber, Me.Font)
        If DataGridView2.RowHeadersWidth < Convert.ToInt32(size.Width + 20) Then
            DataGridView2.RowHeadersWidth = Convert.ToInt32(size.Width + 20)
        End If
        Dim b As Brush = SystemBrushes.ControlText
        e.Graphics.DrawString(strRowNumber, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2))

    End Sub
End Class
