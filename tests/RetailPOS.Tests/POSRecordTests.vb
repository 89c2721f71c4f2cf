Imports System.IO
Imports RetailPOS

Public Class POSRecordTests

    ''' <summary>
    ''' Printing on the "Till 1" printer is checked by reading this text file under the test's base
    ''' directory.
    ''' </summary>
    Private ReadOnly PrinterFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Printer", "Till 1.txt")

    ' Two invoices today (Milk on T-1, Bread on T-2), one ten days ago; this till prints on "Till 1".
    Private Sub Seed()
        Db.Fresh()
        Dialogs.Reset()
        ' Earlier output is removed so that Printed returns only this test's pages.
        If File.Exists(PrinterFile) Then File.Delete(PrinterFile)
        Db.Exec("insert into Product(PID,ProductCode,ProductName) values (1,'P1','Milk'),(2,'P2','Bread')")
        Db.Exec("insert into InvoiceInfo(Inv_ID,InvoiceNo,InvoiceDate,GrandTotal,CName) values (1,'T-1',@p0,10,'Ann'),(2,'T-2',@p0,25,'Bob'),(3,'T-3',@p1,7,'Cy')", Now, Today.AddDays(-10))
        Db.Exec("insert into Invoice_Product(InvoiceID,ProductID,Qty,SalesRate,TotalAmount) values (1,1,1,10,10),(2,2,5,5,25),(3,1,1,7,7)")
        Db.Exec("insert into Invoice_Payment(InvoiceID,PaymentMode,Amount) values (2,'Cash',25)")
        ' TillID is this machine's host name, so the seeded printer belongs to the till the tests
        ' run on.
        Db.Exec("insert into POSPrinterSetting(PrinterName,IsEnabled,TillID) values ('Till 1','Yes',@p0)", System.Net.Dns.GetHostName)
    End Sub

    ' Signs in as admin and opens the POS record from the main menu, with invoice T-2 selected.
    Private Sub OpenRecord()
        SignIn()
        Forms.frmMainMenu.btnPOSRecord.PerformClick()
        ' In the default range only today's invoices are listed, T-1 then T-2, so row 1 is T-2.
        Forms.frmPOSRecord.DataGridView1.CurrentCell = Forms.frmPOSRecord.DataGridView1.Rows(1).Cells(0)
    End Sub

    Private Sub CloseAll()
        ' Closes and disposes every form these tests can open, whether or not the current test
        ' used it.
        For Each f As Form In {Forms.frmPOSRecord, Forms.frmPOS, Forms.frmPOS1, Forms.frmCustomDialogX, Forms.frmCustomDialogX1, Forms.frmCustomDialogX3, Forms.frmSetDeliveryNote, Forms.frmMainMenu}
            f.Close()
            f.Dispose()
        Next
    End Sub

    Private Function Printed() As String
        ' When no file exists, nothing was printed, and the result is "".
        Return If(File.Exists(PrinterFile), File.ReadAllText(PrinterFile), "")
    End Function

    Private Function Count(ByVal text As String, ByVal part As String) As Integer
        ' Counts occurrences by how much the text shrinks when part is removed. Removing "ab" from
        ' "abxab" drops 4 characters, and 4 \ 2 = 2. An empty part would divide by zero.
        Return (text.Length - text.Replace(part, "").Length) \ part.Length
    End Function

    <Fact>
    Public Sub RecordListsTheInvoicesOfTheRange()
        Seed()
        OpenRecord()
        Dim g As DataGridView = Forms.frmPOSRecord.DataGridView1
        Assert.Equal({"T-1", "T-2"}, g.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString()).ToArray())
        ' With the start moved back ten days, reloading brings in T-3 as the first row.
        Forms.frmPOSRecord.dtpDateFrom.Value = Today.AddDays(-10)
        Forms.frmPOSRecord.btnGetData.PerformClick()
        Assert.Equal("T-3", g.Rows(0).Cells(0).Value)
        Assert.Equal(3, g.Rows.Count)
        CloseAll()
    End Sub

    <Fact>
    Public Sub ReprintPrintsTheSelectedInvoiceInEachFormat()
        Seed()
        OpenRecord()
        For Each paper As String In {"80mm", "58mm", "A4", "A5"}
            ' The handler checks that the reprint dialog opens on the selected invoice, then
            ' presses the print button for this paper size.
            Dialogs.Handle(Of frmCustomDialogX3)(Sub(f)
                                                     Assert.Equal("T-2", f.txtInvoiceNo.Text)
                                                     DirectCast(f.Controls.Find("btnPrint" & paper, True)(0), Button).PerformClick()
                                                 End Sub)
            Forms.frmPOSRecord.btnReprint.PerformClick()
            Dim text = Printed()
            ' Pages end with a form feed, so the second-to-last piece of the split is the page
            ' just printed, and it must begin with that paper's report name.
            Assert.StartsWith("rptInvoice" & paper, text.Split(ChrW(12)).Reverse().Skip(1).First().TrimStart())
        Next
        Dim all = Printed()
        ' Each of the four reprints holds T-2's number, item and cash payment once, and none holds
        ' T-1's Milk.
        Assert.Equal(4, Count(all, vbTab & "T-2" & vbTab))
        Assert.Equal(4, Count(all, "Bread"))
        Assert.Equal(4, Count(all, "Cash" & vbTab & "25"))
        Assert.DoesNotContain("Milk", all)
        Assert.Empty(Dialogs.Messages)
        CloseAll()
    End Sub

    <Fact>
    Public Sub SaleDialogPrintsNpCopiesOf80mm()
        Seed()
        ' Company.NP sets how many copies the sale dialog prints, and the value is copied into
        ' frmPOS.txtNp.
        Db.Exec("update Company set NP=2")
        Forms.frmPOS.Show()
        ' The sale dialog prints the invoice named on frmPOS, here T-1, whose item is Milk.
        Forms.frmPOS.lblInvoiceNo.Text = "T-1"
        Forms.frmCustomDialogX.lblSet.Text = "POS"
        Forms.frmCustomDialogX.Show()
        Forms.frmCustomDialogX.btnPrint80mm.PerformClick()
        Assert.Equal("2", Forms.frmPOS.txtNp.Text)
        Assert.Equal(2, Count(Printed(), "rptInvoice80mm"))
        Assert.Equal(2, Count(Printed(), "Milk"))
        CloseAll()
    End Sub

    <Fact>
    Public Sub LastInvoiceDialogWithEmptyNumberWarnsAndPrintsNothing()
        Seed()
        Forms.frmCustomDialogX1.lblSet.Text = "POS"
        Forms.frmCustomDialogX1.Show()
        Forms.frmCustomDialogX1.txtInvoiceNo.Text = ""
        Forms.frmCustomDialogX1.btnPrint80mm.PerformClick()
        Assert.Equal("Please enter invoice no.", Dialogs.LastMessage())
        ' After the warning the dialog stays open, so the number can be entered again.
        Assert.True(Forms.frmCustomDialogX1.Visible)
        Assert.Equal("", Printed())
        CloseAll()
    End Sub

    <Fact>
    Public Sub DeliveryNoteUpdatesThatInvoiceOnlyAndCancelReloadsTheRecord()
        Seed()
        ' Existing values on T-2 let the test check that the dialog opens prefilled.
        Db.Exec("update InvoiceInfo set DN='OLD',DeliveryMethod='Van' where Inv_ID=2")
        OpenRecord()
        Dim shown As String() = Nothing
        Dialogs.Handle(Of frmSetDeliveryNote)(Sub(f)
                                                  shown = {f.txtInvoiceNo.Text, f.txtDN.Text, f.txtDeliveryMethod.Text}
                                                  f.txtDN.Text = "DN-7"
                                                  f.txtDeliveryMethod.Text = "Courier"
                                                  f.dtpDispatchDate.Value = New DateTime(2024, 5, 6, 14, 30, 0)
                                                  ' Posted, so that the ticker can close the message box it shows.
                                                  f.BeginInvoke(Sub()
                                                                    f.btnDeliveryNote.PerformClick()
                                                                    f.btnCancel.PerformClick()
                                                                End Sub)
                                              End Sub)
        Forms.frmPOSRecord.btnDeliveryNote.PerformClick()
        ' The dialog was filled from the selected invoice's stored values before the edits.
        Assert.Equal({"T-2", "OLD", "Van"}, shown)
        Assert.Equal({"Successfully updated"}, Dialogs.Messages.ToArray())
        Dim t = Db.Table("select InvoiceNo,DN,DeliveryMethod,DispatchDate from InvoiceInfo order by Inv_ID")
        ' Only T-2 changes: T-1's fields read back empty and T-3's DN stays null.
        Assert.Equal({"T-1", "", "", ""}, t.Rows(0).ItemArray.Select(Function(v) v.ToString()).ToArray())
        Assert.Equal({"T-2", "DN-7", "Courier"}, t.Rows(1).ItemArray.Take(3).Select(Function(v) v.ToString()).ToArray())
        ' Only the date of the dispatch value is stored, and the 14:30 time is dropped.
        Assert.Equal(New DateTime(2024, 5, 6), t.Rows(1)("DispatchDate"))
        Assert.True(IsDBNull(t.Rows(2)("DN")))
        ' Cancel reloads the record grid, so T-2's row already shows the new note.
        Assert.Equal("DN-7", Forms.frmPOSRecord.DataGridView1.Rows(1).Cells(4).Value)
        CloseAll()
    End Sub
End Class
