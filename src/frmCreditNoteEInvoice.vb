' Lists sales returns as credit notes within a date range and submits a chosen one through the
' ZatcaIntegrationSDK, recording the outcome on its SalesReturn row. Each filter button passes the
' same UNION query shape to GetData, which fills DataGridView1. Clicking a row copies its cells
' into the form's fields and loads its returned items into DataGridView2. btnGenerate_Click builds
' an Invoice from those fields, GetSellerData and a buyer loader, generates the XML, stores hash,
' UUID and PIH, then calls the compliance APIs with the typed OTP. A row must be clicked before
' Generate, and ResetX clears the fields and reloads the list afterwards.
Imports System.Data.SqlClient
Imports System.IO
Imports ZatcaIntegrationSDK
Imports ZatcaIntegrationSDK.BLL
Imports ZatcaIntegrationSDK.APIHelper
Imports ZatcaIntegrationSDK.HelperContracts
''' <summary>
''' Holds the selected credit note's data in form-level fields shared by the grid click, the lookups
''' and btnGenerate_Click. All database work goes through the shared con, cmd and rdr and the
''' connection string cs.
''' </summary>
Public Class frmCreditNoteEInvoice
    ''' <summary>
    ''' GetSellerData fills the seller fields from the first Company row just before each invoice is
    ''' built, and Reset and ResetX blank them.
    ''' </summary>
    Dim SellerBuildingNo As String
    Dim SellerStreetname As String
    Dim SellerCity As String
    Dim SellerDistrict As String
    Dim SellerTRN As String
    Dim SellerCRN As String
    Dim SellerPostalCode As String
    Dim SellerRegName As String
    Dim SellerPI As String

    ''' <summary>
    ''' The buyer fields come from GetCustomerData or GetCreditCustomerData, or are blanked for a
    ''' sale with neither id. They keep their values between runs until Reset or ResetX clears them.
    ''' </summary>
    Dim BuyerBuildingNo As String
    Dim BuyerStreetname As String
    Dim BuyerCity As String
    Dim BuyerDistrict As String
    Dim BuyerTRN As String
    Dim BuyerCRN As String
    Dim BuyerPostalCode As String
    Dim BuyerRegName As String
    Dim BuyerPI As String

    ''' <summary>
    ''' Holds the return's SRNo from grid column 1. It becomes the invoice ID and is the key for the
    ''' item query and for every SalesReturn update.
    ''' </summary>
    Dim InvoiceNo As String
    ''' <summary>
    ''' Compared with "Inclusive" exactly; any other value marks every line price as exclusive of
    ''' VAT.
    ''' </summary>
    Dim TaxType As String
    ''' <summary>
    ''' Holds the label from grid column 0, either 'Simplified Credit Note' or 'Standard Credit
    ''' Note', and picks the reporting or the clearance path in btnGenerate_Click.
    ''' </summary>
    Dim InvoiceType As String
    ''' <summary>
    ''' Together with CustID (column 10), this Member_ID value (column 11) picks the buyer source;
    ''' an empty string plus CustID 0 means no buyer lookup.
    ''' </summary>
    Dim CreditCustomerID As String
    ''' <summary>
    ''' Number of the original sales invoice (column 3), sent as the credit note's billing
    ''' reference.
    ''' </summary>
    Dim SalesInvoiceNo As String
    Dim InvoiceDate As Date
    ''' <summary>
    ''' GrandTotal of the return (column 7), sent unchanged as the payable amount.
    ''' </summary>
    Dim InvoiceTotal As Decimal = 0
    ''' <summary>
    ''' SR_ID of the return (column 12), passed as the ICV reference value.
    ''' </summary>
    Dim CreditNoteInvoiceID As Integer
    Dim CustID As Integer

    ''' <summary>
    ''' Lists returns not yet submitted, those whose CN_Inv_Status is empty. The three UNION parts
    ''' cover returns with neither customer nor credit customer (name and contact left blank),
    ''' returns joined to Customer, and returns joined to CreditCustomer. Every part must keep the
    ''' same 14 columns in the same order, because DataGridView1_MouseClick reads cells by position.
    ''' Order by 3 sorts on the return Date, and the CASE turns any invoice type other than the
    ''' simplified label into 'Standard Credit Note'.
    ''' </summary>
    Private Sub btnX1_Click(sender As Object, e As EventArgs) Handles btnX1.Click
        GetData("Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,'','',SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID where Member_ID='' and CustID=0 and Date >=@d1 and Date < @d2 and CN_Inv_Status='' UNION Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,RTRIM(Customer.Name),RTRIM(Customer.ContactNo),SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID INNER JOIN Customer ON Customer.CC_ID=InvoiceInfo.CustID where Member_ID='' and Date >=@d1 and Date < @d2 and CN_Inv_Status='' UNION Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,RTRIM(CreditCustomer.Name),RTRIM(CreditCustomer.ContactNo),SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID INNER JOIN CreditCustomer ON InvoiceInfo.Member_ID=CreditCustomer.CreditCustomerID where CustID=0 and Date >=@d1 and Date < @d2 and CN_Inv_Status='' Order by 3")
    End Sub

    ''' <summary>
    ''' Handles btnReset despite its name. Reset clears both grids and all fields and runs no query.
    ''' </summary>
    Private Sub GelButton1_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Reset()

    End Sub

    ''' <summary>
    ''' Checks in turn that a row is selected, an OTP is typed and the internet is reachable, and
    ''' stops with a message at the first failure. Both branches build the same Invoice. They differ
    ''' in the type name code, the supplier CountrySubentity, and which API status is read and
    ''' saved: ReportingStatus saved as 'Reported' for simplified, ClearanceStatus saved as
    ''' 'Cleared' for standard. Any exception is shown in a message box and skips ResetX, so the
    ''' selection stays.
    ''' </summary>
    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        ' Only a grid row click sets this label, and GetData, Reset and ResetX clear it. A second
        ' Generate after a list reload is therefore blocked until a row is clicked again.
        If lblSelectedInvoice.Text = "" Then
            MessageBox.Show("Please select credit note invoice from grid.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Only an empty box is rejected; the text is trimmed later, so an OTP of only spaces
        ' passes this check and is sent as an empty string.
        If txtOTP.Text = "" Then
            MessageBox.Show("Please enter OTP.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtOTP.Focus()
            Exit Sub
        End If
        ' The connection check runs before any XML or database work, so nothing is written while
        ' offline.
        If Not CheckForInternetConnection() Then
            MessageBox.Show("Internet connection is not available.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Try
            ' The label comes from the SQL CASE, so only returns of the simplified sales invoice
            ' type take this path; every other type goes to the standard branch.
            If InvoiceType = "Simplified Credit Note" Then
                ' Timer1_Tick restores the normal cursor, not the end of this method.
                Me.Cursor = Cursors.WaitCursor
                Timer1.Enabled = True
                Dim GenerateInvoiceXML = New UBLXML()
                Dim invoice = New Invoice()
                Dim result = New Result()
                invoice.ID = InvoiceNo
                ' Date and time come from the return's Date (grid column 2), not from the sales
                ' invoice date in column 4. For example, a return stamped 14:05:09 gives IssueTime
                ' "14:05:09".
                invoice.IssueDate = InvoiceDate.ToString("yyyy-MM-dd")
                invoice.IssueTime = InvoiceDate.ToString("HH:mm:ss")
                invoice.invoiceTypeCode.id = 381
                invoice.invoiceTypeCode.Name = "0200000"
                invoice.DocumentCurrencyCode = "SAR"
                invoice.TaxCurrencyCode = "SAR"
                ' The credit note points back to the original sales invoice number.
                invoice.billingReference.InvoiceDocumentReferenceID = SalesInvoiceNo
                invoice.AdditionalDocumentReferenceICV.UUID = CreditNoteInvoiceID
                invoice.paymentmeans.PaymentMeansCode = "10"
                invoice.paymentmeans.InstructionNote = "Returned items"
                ' Seller data is reloaded from Company on every Generate. If that lookup fails,
                ' its message is shown, the seller fields keep their earlier values, and building
                ' continues.
                GetSellerData()
                invoice.SupplierParty.partyIdentification.ID = SellerCRN
                invoice.SupplierParty.partyIdentification.schemeID = "CRN"
                invoice.SupplierParty.postalAddress.StreetName = SellerStreetname
                invoice.SupplierParty.postalAddress.AdditionalStreetName = ""
                invoice.SupplierParty.postalAddress.BuildingNumber = SellerBuildingNo
                invoice.SupplierParty.postalAddress.PlotIdentification = SellerPI
                invoice.SupplierParty.postalAddress.CityName = SellerCity
                invoice.SupplierParty.postalAddress.PostalZone = SellerPostalCode
                invoice.SupplierParty.postalAddress.CountrySubentity = SellerDistrict
                invoice.SupplierParty.postalAddress.CitySubdivisionName = SellerDistrict
                invoice.SupplierParty.postalAddress.country.IdentificationCode = "SA"
                invoice.SupplierParty.partyLegalEntity.RegistrationName = SellerRegName
                invoice.SupplierParty.partyTaxScheme.CompanyID = SellerTRN
                ' Exactly one of three cases applies: neither id (buyer fields blanked), a
                ' Customer id only, or a CreditCustomer id only. When both ids are set, no branch
                ' runs and the buyer fields keep their current values.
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
                ' Buyer identification is always sent with scheme CRN, even when BuyerCRN is
                ' empty.
                invoice.CustomerParty.partyIdentification.ID = BuyerCRN
                invoice.CustomerParty.partyIdentification.schemeID = "CRN"
                invoice.CustomerParty.postalAddress.StreetName = BuyerStreetname
                invoice.CustomerParty.postalAddress.AdditionalStreetName = ""
                invoice.CustomerParty.postalAddress.BuildingNumber = BuyerBuildingNo
                invoice.CustomerParty.postalAddress.PlotIdentification = BuyerPI
                invoice.CustomerParty.postalAddress.CityName = BuyerCity
                invoice.CustomerParty.postalAddress.PostalZone = BuyerPostalCode
                invoice.CustomerParty.postalAddress.CountrySubentity = ""
                invoice.CustomerParty.postalAddress.CitySubdivisionName = BuyerDistrict
                invoice.CustomerParty.postalAddress.country.IdentificationCode = "SA"
                invoice.CustomerParty.partyLegalEntity.RegistrationName = BuyerRegName
                invoice.CustomerParty.partyTaxScheme.CompanyID = BuyerTRN
                ' A single document-level allowance of 0 in category S at 15 percent is added on
                ' every run.
                Dim offers_charge = New AllowanceCharge()
                offers_charge.Amount = 0D
                offers_charge.AllowanceChargeReason = "discount"
                offers_charge.taxCategory.ID = "S"
                offers_charge.taxCategory.Percent = 15
                invoice.allowanceCharges.Add(offers_charge)
                invoice.legalMonetaryTotal.PayableAmount = InvoiceTotal

                ' Adds one InvoiceLine per row of DataGridView2, in grid order, so an empty grid
                ' gives an invoice with no lines. The loop reads cell 0 as name, 1 as quantity, 2
                ' as price, 4 as discount amount and 5 as tax percent; cells 3 and 6 are not read.
                For i = 0 To DataGridView2.RowCount - 1 Step +1
                    Dim line = New InvoiceLine()
                    line.InvoiceQuantity = DataGridView2.Rows(i).Cells(1).Value
                    line.item.Name = DataGridView2.Rows(i).Cells(0).Value.ToString
                    line.item.classifiedTaxCategory.ID = "S"
                    ' Val reads the cell leniently, giving 0 for text with no leading number, and
                    ' ToString("F") writes two decimals. For example, 15 becomes "15.00" and 7.5
                    ' becomes "7.50".
                    line.item.classifiedTaxCategory.Percent = Val(DataGridView2.Rows(i).Cells(5).Value).ToString("F")
                    If TaxType = "Inclusive" Then
                        line.price.EncludingVat = True
                    Else
                        line.price.EncludingVat = False
                    End If
                    ' PriceAmount comes from SalesCost; the EncludingVat flag set just above tells
                    ' the SDK whether this price includes VAT.
                    line.price.PriceAmount = Val(DataGridView2.Rows(i).Cells(2).Value).ToString("F")
                    line.allowanceCharge.AllowanceChargeReason = "discount"
                    line.allowanceCharge.Amount = Val(DataGridView2.Rows(i).Cells(4).Value).ToString("F")
                    line.taxTotal.TaxSubtotal.taxCategory.ID = "S"
                    line.taxTotal.TaxSubtotal.taxCategory.Percent = Val(DataGridView2.Rows(i).Cells(5).Value).ToString("F")
                    invoice.InvoiceLines.Add(line)
                Next
                ' The current directory is passed as the SDK path here and again for the CSID
                ' call.
                result = GenerateInvoiceXML.GenerateInvoiceXML(invoice, Directory.GetCurrentDirectory())
                ' Hash, UUID and PIH are written before any API call, so they are stored even when
                ' the later submission fails. An invalid result stops here without touching the
                ' row or running ResetX.
                If (result.IsValid) Then
                    ' Pools are cleared before a fresh connection is opened in the shared con.
                    SqlConnection.ClearAllPools()
                    con = New SqlClient.SqlConnection(cs)
                    con.Open()
                    Dim s1 As String = "Update SalesReturn set CN_InvoiceHash=@d1, CN_UUID=@d3,CN_PIH=@d5 where SRNo=@d7"
                    cmd = New SqlClient.SqlCommand(s1)
                    cmd.Parameters.AddWithValue("@d1", result.InvoiceHash)
                    cmd.Parameters.AddWithValue("@d3", result.UUID)
                    cmd.Parameters.AddWithValue("@d5", result.PIH)
                    cmd.Parameters.AddWithValue("@d7", InvoiceNo)
                    cmd.Connection = con
                    cmd.CommandTimeout = 0
                    cmd.ExecuteNonQuery()
                    con.Close()
                Else
                    MessageBox.Show(result.ErrorMessage)
                    Exit Sub
                End If


                ' The request logic is built in Mode.developer in both branches.
                Dim test = New ApiRequestLogic(Mode.developer)
                Dim callComplianceCSIDAPIResponse = New ComplianceCsrResponse()
                Dim InvoiceReportingRequest = New InvoiceReportingRequest()
                ' The OTP is sent as typed, less outer blanks, so a leading zero stays. The empty
                ' string argument is passed through as it stands.
                callComplianceCSIDAPIResponse = test.GetComplianceCSIDAPI(txtOTP.Text.Trim(), "", Directory.GetCurrentDirectory())
                ' An empty ErrorMessage is the success test for both API replies. On success, the
                ' encoded invoice, hash and UUID from the XML result form the request, signed with
                ' the token and secret from the CSID reply.
                If String.IsNullOrEmpty(callComplianceCSIDAPIResponse.ErrorMessage) Then
                    InvoiceReportingRequest.invoice = result.EncodedInvoice
                    InvoiceReportingRequest.invoiceHash = result.InvoiceHash
                    InvoiceReportingRequest.uuid = result.UUID
                    Dim CallComplianceInvoiceAPIResponse = test.CallComplianceInvoiceAPI(callComplianceCSIDAPIResponse.BinarySecurityToken, callComplianceCSIDAPIResponse.Secret, InvoiceReportingRequest)

                    If String.IsNullOrEmpty(CallComplianceInvoiceAPIResponse.ErrorMessage) Then
                        MessageBox.Show(CallComplianceInvoiceAPIResponse.ReportingStatus, "Zatca Portal", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Both spellings are accepted. Any other status is shown but leaves
                        ' CN_Inv_Status empty, so the return stays in btnX1's unsent list.
                        If CallComplianceInvoiceAPIResponse.ReportingStatus = "REPORTED" Or CallComplianceInvoiceAPIResponse.ReportingStatus = "Reported" Then
                            ' A new connection is opened for the status update, since the earlier
                            ' one was closed after the hash was saved.
                            con = New SqlConnection(cs)
                            con.Open()
                            Dim st As String
                            st = "Update SalesReturn set CN_Inv_Status='Reported' where SRNo=@d1"
                            cmd = New SqlCommand(st)
                            cmd.Parameters.AddWithValue("@d1", InvoiceNo)
                            cmd.Connection = con
                            cmd.CommandTimeout = 0
                            cmd.ExecuteNonQuery()
                            con.Close()
                        End If
                    Else
                        MessageBox.Show(CallComplianceInvoiceAPIResponse.ErrorMessage)
                    End If
                Else
                    MessageBox.Show(callComplianceCSIDAPIResponse.ErrorMessage)
                End If
                ' Runs after success and after an API error message alike, clearing the selection
                ' and reloading the full list for the current dates.
                ResetX()
            Else
                Me.Cursor = Cursors.WaitCursor
                Timer1.Enabled = True
                Dim GenerateInvoiceXML = New UBLXML()
                Dim invoice = New Invoice()
                Dim result = New Result()
                invoice.ID = InvoiceNo
                invoice.IssueDate = InvoiceDate.ToString("yyyy-MM-dd")
                invoice.IssueTime = InvoiceDate.ToString("HH:mm:ss")
                invoice.invoiceTypeCode.id = 381
                invoice.invoiceTypeCode.Name = "0100000" ' 0100000 standard invoices
                invoice.DocumentCurrencyCode = "SAR"
                invoice.TaxCurrencyCode = "SAR"
                invoice.billingReference.InvoiceDocumentReferenceID = SalesInvoiceNo
                invoice.AdditionalDocumentReferenceICV.UUID = CreditNoteInvoiceID
                invoice.paymentmeans.PaymentMeansCode = "10"

                invoice.paymentmeans.InstructionNote = "Returned items"
                GetSellerData()
                invoice.SupplierParty.partyIdentification.ID = SellerCRN
                invoice.SupplierParty.partyIdentification.schemeID = "CRN"
                invoice.SupplierParty.postalAddress.StreetName = SellerStreetname
                invoice.SupplierParty.postalAddress.AdditionalStreetName = ""
                invoice.SupplierParty.postalAddress.BuildingNumber = SellerBuildingNo
                invoice.SupplierParty.postalAddress.PlotIdentification = SellerPI
                invoice.SupplierParty.postalAddress.CityName = SellerCity
                invoice.SupplierParty.postalAddress.PostalZone = SellerPostalCode
                ' Unlike the simplified branch, the seller's CountrySubentity is left empty here.
                invoice.SupplierParty.postalAddress.CountrySubentity = ""
                invoice.SupplierParty.postalAddress.CitySubdivisionName = SellerDistrict
                invoice.SupplierParty.postalAddress.country.IdentificationCode = "SA"
                invoice.SupplierParty.partyLegalEntity.RegistrationName = SellerRegName
                invoice.SupplierParty.partyTaxScheme.CompanyID = SellerTRN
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
                invoice.CustomerParty.partyIdentification.ID = BuyerCRN
                invoice.CustomerParty.partyIdentification.schemeID = "CRN"
                invoice.CustomerParty.postalAddress.StreetName = BuyerStreetname
                invoice.CustomerParty.postalAddress.AdditionalStreetName = ""
                invoice.CustomerParty.postalAddress.BuildingNumber = BuyerBuildingNo
                invoice.CustomerParty.postalAddress.PlotIdentification = BuyerPI
                invoice.CustomerParty.postalAddress.CityName = BuyerCity
                invoice.CustomerParty.postalAddress.PostalZone = BuyerPostalCode
                invoice.CustomerParty.postalAddress.CountrySubentity = ""
                invoice.CustomerParty.postalAddress.CitySubdivisionName = BuyerDistrict
                invoice.CustomerParty.postalAddress.country.IdentificationCode = "SA"
                invoice.CustomerParty.partyLegalEntity.RegistrationName = BuyerRegName
                invoice.CustomerParty.partyTaxScheme.CompanyID = BuyerTRN
                Dim offers_charge = New AllowanceCharge()
                offers_charge.Amount = 0D
                offers_charge.AllowanceChargeReason = "discount"
                offers_charge.taxCategory.ID = "S"
                offers_charge.taxCategory.Percent = 15
                invoice.allowanceCharges.Add(offers_charge)
                invoice.legalMonetaryTotal.PayableAmount = InvoiceTotal

                For i = 0 To DataGridView2.RowCount - 1 Step +1
                    Dim line = New InvoiceLine()
                    line.InvoiceQuantity = DataGridView2.Rows(i).Cells(1).Value
                    line.item.Name = DataGridView2.Rows(i).Cells(0).Value.ToString
                    line.item.classifiedTaxCategory.ID = "S"
                    line.item.classifiedTaxCategory.Percent = Val(DataGridView2.Rows(i).Cells(5).Value).ToString("F")
                    If TaxType = "Inclusive" Then
                        line.price.EncludingVat = True
                    Else
                        line.price.EncludingVat = False
                    End If
                    line.price.PriceAmount = Val(DataGridView2.Rows(i).Cells(2).Value).ToString("F")
                    line.allowanceCharge.AllowanceChargeReason = "discount"
                    line.allowanceCharge.Amount = Val(DataGridView2.Rows(i).Cells(4).Value).ToString("F")
                    line.taxTotal.TaxSubtotal.taxCategory.ID = "S"
                    line.taxTotal.TaxSubtotal.taxCategory.Percent = Val(DataGridView2.Rows(i).Cells(5).Value).ToString("F")
                    invoice.InvoiceLines.Add(line)
                Next
                result = GenerateInvoiceXML.GenerateInvoiceXML(invoice, Directory.GetCurrentDirectory())
                If (result.IsValid) Then
                    SqlConnection.ClearAllPools()
                    con = New SqlClient.SqlConnection(cs)
                    con.Open()
                    Dim s1 As String = "Update SalesReturn set CN_InvoiceHash=@d1, CN_UUID=@d3,CN_PIH=@d5 where SRNo=@d7"
                    cmd = New SqlClient.SqlCommand(s1)
                    cmd.Parameters.AddWithValue("@d1", result.InvoiceHash)
                    cmd.Parameters.AddWithValue("@d3", result.UUID)
                    cmd.Parameters.AddWithValue("@d5", result.PIH)
                    cmd.Parameters.AddWithValue("@d7", InvoiceNo)
                    cmd.Connection = con
                    cmd.CommandTimeout = 0
                    cmd.ExecuteNonQuery()
                    con.Close()
                Else
                    MessageBox.Show(result.ErrorMessage)
                    Exit Sub
                End If

                ' Makes the same CSID and compliance calls as the simplified branch; only the
                ' status field read from the reply differs.
                Dim test = New ApiRequestLogic(Mode.developer)
                Dim callComplianceCSIDAPIResponse = New ComplianceCsrResponse()
                Dim InvoiceReportingRequest = New InvoiceReportingRequest()
                callComplianceCSIDAPIResponse = test.GetComplianceCSIDAPI(txtOTP.Text.Trim(), "", Directory.GetCurrentDirectory())
                If String.IsNullOrEmpty(callComplianceCSIDAPIResponse.ErrorMessage) Then
                    InvoiceReportingRequest.invoice = result.EncodedInvoice
                    InvoiceReportingRequest.invoiceHash = result.InvoiceHash
                    InvoiceReportingRequest.uuid = result.UUID
                    Dim CallComplianceInvoiceAPIResponse = test.CallComplianceInvoiceAPI(callComplianceCSIDAPIResponse.BinarySecurityToken, callComplianceCSIDAPIResponse.Secret, InvoiceReportingRequest)

                    If String.IsNullOrEmpty(CallComplianceInvoiceAPIResponse.ErrorMessage) Then
                        MessageBox.Show(CallComplianceInvoiceAPIResponse.ClearanceStatus, "Zatca Portal", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Only CLEARED or Cleared marks the row, and the saved 'Cleared' text is
                        ' what btnCSTIX filters on.
                        If CallComplianceInvoiceAPIResponse.ClearanceStatus = "CLEARED" Or CallComplianceInvoiceAPIResponse.ClearanceStatus = "Cleared" Then
                            con = New SqlConnection(cs)
                            con.Open()
                            Dim st As String
                            st = "Update SalesReturn set CN_Inv_Status='Cleared' where SRNo=@d1"
                            cmd = New SqlCommand(st)
                            cmd.Parameters.AddWithValue("@d1", InvoiceNo)
                            cmd.Connection = con
                            cmd.CommandTimeout = 0
                            cmd.ExecuteNonQuery()
                            con.Close()
                        End If
                    Else
                        MessageBox.Show(CallComplianceInvoiceAPIResponse.ErrorMessage)
                    End If
                Else
                    MessageBox.Show(callComplianceCSIDAPIResponse.ErrorMessage)
                End If
                ResetX()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Copies the selected row's cells into the form fields by column position, matching the SELECT
    ''' list of the GetData queries, then reloads DataGridView2 with that return's items. With no
    ''' selected row, SelectedRows(0) throws before any field is set, and the catch shows the
    ''' message.
    ''' </summary>
    Private Sub DataGridView1_MouseClick(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseClick

        Try
            If DataGridView1.Rows.Count > 0 Then
                Dim row As DataGridViewRow = DataGridView1.SelectedRows(0)
                InvoiceType = row.Cells(0).Value.ToString
                InvoiceNo = row.Cells(1).Value.ToString
                lblSelectedInvoice.Text = row.Cells(1).Value.ToString
                InvoiceDate = row.Cells(2).Value
                SalesInvoiceNo = row.Cells(3).Value.ToString
                InvoiceTotal = row.Cells(7).Value
                TaxType = row.Cells(9).Value.ToString
                ' Cell 10 holds CustID; its text is converted to Integer on assignment.
                CustID = row.Cells(10).Value.ToString
                CreditCustomerID = row.Cells(11).Value.ToString
                ' Val gives 0 for a blank or non-numeric cell, so this step yields 0 instead of an
                ' error.
                CreditNoteInvoiceID = CInt(Val(row.Cells(12).Value))
                Me.Cursor = Cursors.WaitCursor
                Timer1.Enabled = True
                SqlClient.SqlConnection.ClearAllPools()
                con = New SqlClient.SqlConnection(cs)
                con.Open()
                ' Items come from the SalesReturn_JOIN rows of this SRNo with Qty above zero.
                ' Identical rows are merged by distinct, and the rest are ordered by product name.
                ' The seven columns fill DataGridView2 in the order btnGenerate_Click reads them.
                cmd = New SqlClient.SqlCommand("select distinct RTRIM(ProductName),SalesReturn_JOIN.ReturnQty,SalesReturn_JOIN.SalesCost,SalesReturn_JOIN.DiscPer,SalesReturn_JOIN.DiscAmt,CGSTPer,CGSTAmt from Salesreturn INNER JOIN SalesReturn_JOIN ON Salesreturn.SR_ID=SalesReturn_JOIN.SalesReturnID INNER JOIN Product On Product.PID=SalesReturn_JOIN.ProductID where SRNo=@d1 and Qty > 0 order by 1", con)
                cmd.Parameters.AddWithValue("@d1", InvoiceNo)
                cmd.CommandTimeout = 0
                ' CloseConnection closes con when the reader closes; con.Close is also called
                ' after the loop.
                rdr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                DataGridView2.Rows.Clear()
                While rdr.Read
                    ' Item names are entity-escaped here, and the grid shows and passes on this
                    ' escaped text as the line item name. The "&" replacement must stay first;
                    ' otherwise the "&" in the entities added by the later replacements would be
                    ' escaped a second time. For example, A&B<1> becomes A&amp;B&lt;1&gt;.
                    DataGridView2.Rows.Add(rdr.GetValue(0).ToString.Replace("&", "&amp;").Replace("'", "&apos;").Replace("""", "&quot;").Replace(">", "&gt;").Replace("<", "&lt;"), rdr.Item(1), rdr.Item(2), rdr.Item(3), rdr.Item(4), rdr.Item(5), rdr.Item(6))
                End While
                con.Close()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the btnX1 query but keeps only rows whose CN_Inv_Status is 'Reported', the text
    ''' btnGenerate_Click saves on the simplified path.
    ''' </summary>
    Private Sub btnRSTI_Click(sender As Object, e As EventArgs) Handles btnRSTI.Click
        GetData("Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,'','',SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID where Member_ID='' and CustID=0 and Date >=@d1 and Date < @d2 and CN_Inv_Status='Reported' UNION Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,RTRIM(Customer.Name),RTRIM(Customer.ContactNo),SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID INNER JOIN Customer ON Customer.CC_ID=InvoiceInfo.CustID where Member_ID='' and Date >=@d1 and Date < @d2 and CN_Inv_Status='Reported' UNION Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,RTRIM(CreditCustomer.Name),RTRIM(CreditCustomer.ContactNo),SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID INNER JOIN CreditCustomer ON InvoiceInfo.Member_ID=CreditCustomer.CreditCustomerID where CustID=0 and Date >=@d1 and Date < @d2 and CN_Inv_Status='Reported' Order by 3")
    End Sub

    ''' <summary>
    ''' Uses the same query but keeps only 'Cleared' rows, the text saved on the standard path.
    ''' </summary>
    Private Sub btnCSTIX_Click(sender As Object, e As EventArgs) Handles btnCSTIX.Click
        GetData("Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,'','',SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID where Member_ID='' and CustID=0 and Date >=@d1 and Date < @d2 and CN_Inv_Status='Cleared' UNION Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,RTRIM(Customer.Name),RTRIM(Customer.ContactNo),SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID INNER JOIN Customer ON Customer.CC_ID=InvoiceInfo.CustID where Member_ID='' and Date >=@d1 and Date < @d2 and CN_Inv_Status='Cleared' UNION Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,RTRIM(CreditCustomer.Name),RTRIM(CreditCustomer.ContactNo),SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID INNER JOIN CreditCustomer ON InvoiceInfo.Member_ID=CreditCustomer.CreditCustomerID where CustID=0 and Date >=@d1 and Date < @d2 and CN_Inv_Status='Cleared' Order by 3")
    End Sub

    ''' <summary>
    ''' Filters on the standard sales invoice type label instead of status, so returns of every
    ''' status are listed.
    ''' </summary>
    Private Sub btnSTIX_Click(sender As Object, e As EventArgs) Handles btnSTIX.Click
        GetData("Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,'','',SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID where Member_ID='' and CustID=0 and Date >=@d1 and Date < @d2 and InvoiceType=N'Standard tax invoice/فاتورة ضريبية قياسية' UNION Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,RTRIM(Customer.Name),RTRIM(Customer.ContactNo),SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID INNER JOIN Customer ON Customer.CC_ID=InvoiceInfo.CustID where Member_ID='' and Date >=@d1 and Date < @d2 and InvoiceType=N'Standard tax invoice/فاتورة ضريبية قياسية' UNION Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,RTRIM(CreditCustomer.Name),RTRIM(CreditCustomer.ContactNo),SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID INNER JOIN CreditCustomer ON InvoiceInfo.Member_ID=CreditCustomer.CreditCustomerID where CustID=0 and Date >=@d1 and Date < @d2 and InvoiceType=N'Standard tax invoice/فاتورة ضريبية قياسية' Order by 3")
    End Sub

    ''' <summary>
    ''' Filters on the simplified sales invoice type label, whatever the status.
    ''' </summary>
    Private Sub btnSTI_Click(sender As Object, e As EventArgs) Handles btnSTI.Click
        GetData("Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,'','',SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID where Member_ID='' and CustID=0 and Date >=@d1 and Date < @d2 and InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' UNION Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,RTRIM(Customer.Name),RTRIM(Customer.ContactNo),SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID INNER JOIN Customer ON Customer.CC_ID=InvoiceInfo.CustID where Member_ID='' and Date >=@d1 and Date < @d2 and InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' UNION Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,RTRIM(CreditCustomer.Name),RTRIM(CreditCustomer.ContactNo),SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID INNER JOIN CreditCustomer ON InvoiceInfo.Member_ID=CreditCustomer.CreditCustomerID where CustID=0 and Date >=@d1 and Date < @d2 and InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' Order by 3")
    End Sub

    ''' <summary>
    ''' Fires once after each action that enabled it, restores the normal cursor and disables
    ''' itself; the delay is the timer's interval.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Cursor = Cursors.Default
        Timer1.Enabled = False
    End Sub

    Sub GetData(ByVal str As String)
        Try
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True
            SqlClient.SqlConnection.ClearAllPools()
            con = New SqlClient.SqlConnection(cs)
            con.Open()
            cmd = New SqlClient.SqlCommand(str, con)
            ' @d1 is the start of the From day and @d2 is midnight after the To day, so Date < @d2
            ' takes in the whole last day. For example, choosing day D in both pickers selects
            ' dates from D 00:00 up to, but not including, D+1 00:00.
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            DataGridView1.Rows.Clear()
            DataGridView2.Rows.Clear()
            lblSelectedInvoice.Text = ""
            While rdr.Read
                DataGridView1.Rows.Add(rdr.Item(0), rdr.Item(1), rdr.Item(2), rdr.Item(3), rdr.Item(4), rdr.Item(5), rdr.Item(6), rdr.Item(7), rdr.Item(8), rdr.Item(9), rdr.Item(10), rdr.Item(11), rdr.Item(12), rdr.Item(13))
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Lists every return in the date range, whatever its status or type. ResetX reloads the grid
    ''' through this button.
    ''' </summary>
    Private Sub btnAllInvoices_Click(sender As Object, e As EventArgs) Handles btnAllInvoices.Click
        GetData("Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,'','',SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID where Member_ID='' and CustID=0 and Date >=@d1 and Date < @d2 UNION Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,RTRIM(Customer.Name),RTRIM(Customer.ContactNo),SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID INNER JOIN Customer ON Customer.CC_ID=InvoiceInfo.CustID where Member_ID='' and Date >=@d1 and Date < @d2 UNION Select Case when InvoiceType=N'Simplified tax invoice/فاتورة ضريبية مبسطة' then 'Simplified Credit Note' else 'Standard Credit Note' end,RTRIM(SRNo),Date,RTRIM(InvoiceNo),InvoiceDate,RTRIM(CreditCustomer.Name),RTRIM(CreditCustomer.ContactNo),SalesReturn.GrandTotal,RTRIM(CN_Inv_Status),RTRIM(TaxType),CustID,RTRIM(Member_ID),SR_ID,Inv_ID from SalesReturn INNER JOIN InvoiceInfo ON SalesReturn.SalesID=InvoiceInfo.INV_ID INNER JOIN CreditCustomer ON InvoiceInfo.Member_ID=CreditCustomer.CreditCustomerID where CustID=0 and Date >=@d1 and Date < @d2 Order by 3")
    End Sub


    ''' <summary>
    ''' After a submission, clears every seller, buyer and invoice field plus the selection label
    ''' and item grid, then reloads through btnAllInvoices, keeping the chosen dates. An empty OTP
    ''' box is filled with 12345, so the box is not empty on the next run.
    ''' </summary>
    Sub ResetX()
        If txtOTP.Text = "" Then
            txtOTP.Text = "12345"
        End If
        SellerBuildingNo = ""
        SellerCity = ""
        SellerCRN = ""
        SellerDistrict = ""
        SellerPostalCode = ""
        SellerRegName = ""
        SellerStreetname = ""
        SellerTRN = ""
        SellerPI = ""
        BuyerBuildingNo = ""
        BuyerCity = ""
        BuyerCRN = ""
        BuyerDistrict = ""
        BuyerPostalCode = ""
        BuyerRegName = ""
        BuyerPI = ""
        BuyerStreetname = ""
        BuyerTRN = ""
        SalesInvoiceNo = ""
        InvoiceDate = Today
        InvoiceNo = ""
        TaxType = ""
        InvoiceType = ""
        ' Assigning Nothing sets these numeric fields to zero; CustID 0 then means no Customer in
        ' the buyer choice.
        CustID = Nothing
        InvoiceTotal = Nothing
        CreditCustomerID = ""
        CreditNoteInvoiceID = Nothing
        lblSelectedInvoice.Text = ""
        DataGridView2.Rows.Clear()
        btnAllInvoices.PerformClick()
    End Sub
    ''' <summary>
    ''' Works like ResetX, but also sets both date pickers to today, empties DataGridView1 as well,
    ''' and runs no query.
    ''' </summary>
    Sub Reset()
        dtpDateFrom.Value = Today
        dtpDateTo.Value = Today
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        If txtOTP.Text = "" Then
            txtOTP.Text = "12345"
        End If
        SellerBuildingNo = ""
        SellerCity = ""
        SellerCRN = ""
        SellerDistrict = ""
        SellerPostalCode = ""
        SellerRegName = ""
        SellerStreetname = ""
        SellerPI = ""
        SellerTRN = ""
        SalesInvoiceNo = ""
        BuyerBuildingNo = ""
        BuyerCity = ""
        BuyerCRN = ""
        BuyerDistrict = ""
        BuyerPostalCode = ""
        BuyerRegName = ""
        BuyerStreetname = ""
        BuyerTRN = ""
        BuyerPI = ""
        InvoiceDate = Today
        InvoiceNo = ""
        TaxType = ""
        InvoiceType = ""
        CustID = Nothing
        InvoiceTotal = Nothing
        CreditCustomerID = ""
        lblSelectedInvoice.Text = ""
        CreditNoteInvoiceID = Nothing
    End Sub

    ''' <summary>
    ''' Draws the 1-based row number in the row header; for example, row index 9 shows "10". The
    ''' header grows to the text width plus 20 pixels when it is narrower and never shrinks. The
    ''' number is drawn 15 pixels in and centred vertically.
    ''' </summary>
    Private Sub DataGridView1_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim rowCount As String
        rowCount = (e.RowIndex + 1).ToString()
        Dim measureString As SizeF = e.Graphics.MeasureString(rowCount, Me.Font)
        If DataGridView1.RowHeadersWidth < Convert.ToInt32((measureString.Width + 20)) Then
            DataGridView1.RowHeadersWidth = Convert.ToInt32((measureString.Width + 20))
        End If
        Dim b As Brush = SystemBrushes.ControlText
        e.Graphics.DrawString(rowCount, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - measureString.Height) / 2))
    End Sub
    ''' <summary>
    ''' Reads the seller from Company into the seller fields through the shared con, cmd and rdr.
    ''' With no Company row, every seller field is blanked.
    ''' </summary>
    Sub GetSellerData()
        Try
            con = New SqlClient.SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandText = "SELECT RTRIM(RegName),RTRIM(BuildingNo),RTRIM(StreetName),RTRIM(City1),RTRIM(District),RTRIM(PinCode),RTRIM(TIN),RTRIM(CRN),RTRIM(PI) from Company"
            rdr = cmd.ExecuteReader
            ' Only the first Company row is read (the fields frmEInvoiceSetting saves). PinCode
            ' fills the postal code, and TIN the TRN.
            If rdr.Read Then
                SellerRegName = rdr.Item(0).ToString
                SellerBuildingNo = rdr.Item(1).ToString
                SellerStreetname = rdr.Item(2).ToString
                SellerCity = rdr.Item(3).ToString
                SellerDistrict = rdr.Item(4).ToString
                SellerPostalCode = rdr.Item(5).ToString
                SellerTRN = rdr.Item(6).ToString
                SellerCRN = rdr.Item(7).ToString
                SellerPI = rdr.Item(8).ToString
            Else
                SellerBuildingNo = "" : SellerCity = "" : SellerCRN = "" : SellerDistrict = "" : SellerPostalCode = "" : SellerRegName = "" : SellerStreetname = "" : SellerTRN = "" : SellerPI = ""
            End If
            ' The reader is closed before the connection it was opened on.
            If Not rdr Is Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the buyer from Customer by CC_ID; the Address column fills BuyerBuildingNo. A missing
    ''' row blanks every buyer field, and an error is shown in a message box.
    ''' </summary>
    Sub GetCustomerData(ByVal id As Integer)
        Try

            con = New SqlClient.SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandText = "SELECT RTRIM(RegName),RTRIM(Address),RTRIM(StreetName),RTRIM(City),RTRIM(District),RTRIM(PostalCode),RTRIM(TRN),RTRIM(CRN),RTRIM(PI) from Customer where CC_ID=@d1"
            cmd.Parameters.AddWithValue("@d1", id)
            ' This local rdr is separate from the shared one that GetSellerData uses.
            Dim rdr As SqlClient.SqlDataReader = cmd.ExecuteReader
            If rdr.Read Then
                BuyerRegName = rdr.Item(0).ToString
                BuyerBuildingNo = rdr.Item(1).ToString
                BuyerStreetname = rdr.Item(2).ToString
                BuyerCity = rdr.Item(3).ToString
                BuyerDistrict = rdr.Item(4).ToString
                BuyerPostalCode = rdr.Item(5).ToString
                BuyerTRN = rdr.Item(6).ToString
                BuyerCRN = rdr.Item(7).ToString
                BuyerPI = rdr.Item(8).ToString
            Else
                BuyerBuildingNo = "" : BuyerCity = "" : BuyerCRN = "" : BuyerDistrict = "" : BuyerPostalCode = "" : BuyerRegName = "" : BuyerStreetname = "" : BuyerTRN = "" : BuyerPI = ""
            End If
            If Not rdr Is Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Works like GetCustomerData, but reads from CreditCustomer, matched on the string id taken
    ''' from the sales invoice's Member_ID.
    ''' </summary>
    Sub GetCreditCustomerData(ByVal id As String)
        Try

            con = New SqlClient.SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandText = "SELECT RTRIM(RegName),RTRIM(Address),RTRIM(StreetName),RTRIM(City),RTRIM(District),RTRIM(PostalCode),RTRIM(TRN),RTRIM(CRN),RTRIM(PI) from CreditCustomer where CreditCustomerID=@d1"
            cmd.Parameters.AddWithValue("@d1", id)
            Dim rdr As SqlClient.SqlDataReader = cmd.ExecuteReader
            If rdr.Read Then
                BuyerRegName = rdr.Item(0).ToString
                BuyerBuildingNo = rdr.Item(1).ToString
                BuyerStreetname = rdr.Item(2).ToString
                BuyerCity = rdr.Item(3).ToString
                BuyerDistrict = rdr.Item(4).ToString
                BuyerPostalCode = rdr.Item(5).ToString
                BuyerTRN = rdr.Item(6).ToString
                BuyerCRN = rdr.Item(7).ToString
                BuyerPI = rdr.Item(8).ToString
            Else
                BuyerBuildingNo = "" : BuyerCity = "" : BuyerCRN = "" : BuyerDistrict = "" : BuyerPostalCode = "" : BuyerRegName = "" : BuyerStreetname = "" : BuyerTRN = "" : BuyerPI = ""
            End If
            If Not rdr Is Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same row numbering as DataGridView1_RowPostPaint to the item grid.
    ''' </summary>
    Private Sub DataGridView2_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles DataGridView2.RowPostPaint
        Dim rowCount As String
        rowCount = (e.RowIndex + 1).ToString()
        Dim measureString As SizeF = e.Graphics.MeasureString(rowCount, Me.Font)
        If DataGridView2.RowHeadersWidth < Convert.ToInt32((measureString.Width + 20)) Then
            DataGridView2.RowHeadersWidth = Convert.ToInt32((measureString.Width + 20))
        End If
        Dim b As Brush = SystemBrushes.ControlText
        e.Graphics.DrawString(rowCount, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - measureString.Height) / 2))
    End Sub
End Class
