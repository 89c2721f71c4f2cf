Imports System.Diagnostics
Imports System.IO
Imports System.IO.Ports
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports RetailPOS

' The quotation screen with the weighing scale stand-in on a pseudo-terminal pair made by socat.
Public Class WeighingScaleTests

    <DllImport("__Internal")>
    Private Shared Sub mono_dllmap_insert(assembly As IntPtr, dll As String, func As String, tdll As String, tfunc As String)
    End Sub

    ' Mono's SerialPort.Open reads the modem lines through MonoPosixHelper's set_signal (TIOCMGET),
    ' whatever DtrEnable and RtsEnable say; on a pseudo-terminal TIOCMGET answers ENOTTY, and Mono
    ' 6.8's set_signal then fails, so Open throws on a pty. set_signal is pointed at libc's isatty,
    ' which returns 1 on a terminal, as set_signal does when it succeeds.
    Shared Sub New()
        mono_dllmap_insert(IntPtr.Zero, "MonoPosixHelper", "set_signal", "libc.so.6", "isatty")
        mono_dllmap_insert(IntPtr.Zero, "MonoPosixHelper", Nothing, "libMonoPosixHelper.so", Nothing)
    End Sub

    Private Shared Function WaitFor(condition As Func(Of Boolean), ms As Integer) As Boolean
        Dim sw = Stopwatch.StartNew()
        While Not condition()
            If sw.ElapsedMilliseconds > ms Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return True
    End Function

    <Fact>
    Public Sub ScaleRepliesSetTheQuantityAndAddTheScannedProductOnce()
        Db.Fresh()
        Dialogs.Reset()
        Dim dir = Path.Combine(Path.GetTempPath(), "rpos-ws-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(dir)
        Dim socat = Process.Start(New ProcessStartInfo("socat", $"pty,raw,echo=0,link={dir}/com2 pty,raw,echo=0,link={dir}/scale") With {.UseShellExecute = False})
        Dim scale As New WeighingScale.Scale(dir & "/scale")
        Dim com2 As SerialPort = Nothing
        ' The screen is driven from a timer of its own, so that Dialogs can still close any message
        ' box it shows meanwhile.
        Dim work As New Timer With {.Interval = 10}
        Dim menu = Forms.frmMainMenu
        Try
            Assert.True(WaitFor(Function() File.Exists(dir & "/com2") AndAlso File.Exists(dir & "/scale"), 5000))
            scale.Open()
            scale.Weight = 1250
            Db.Exec("insert into POSPrinterSetting(PrinterName,IsEnabled,TillID,WS,WSPortNo) values ('Receipt','Yes',@p0,'Yes',@p1)", Net.Dns.GetHostName(), dir & "/com2")
            Db.Exec("insert into TaxMaster(TaxName,Percentage) values ('VAT 15',15)")
            Db.Exec("insert into Product(PID,ProductCode,ProductName,VATCommodity,SalesUnit,MarginPer) values (7,'P7','Apples','VAT 15','Kg',0)")
            Db.Exec("insert into Temp_Stock_Company(ProductID,Barcode,PurchaseRate,SalesRate,ManufacturingDate,ExpiryDate,Qty) values (7,'6291041500213',2,4,'','',100)")

            Dim weighed, scanned As Boolean, qty As String = Nothing, qty2 As String = Nothing, failure As Exception = Nothing
            Dim rows As New List(Of Object())
            Dialogs.Handle(Of frmQuotation)(
                Sub(f)
                    AddHandler work.Tick,
                        Sub()
                            work.Stop()
                            Try
                                com2 = GetType(frmQuotation).GetProperty("com2", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                ' Mono's SerialPort never raises DataReceived. The test waits until the
                                ' port has a whole reply and raises the event once for it, on the UI
                                ' thread (the Windows runtime raises it on a thread of its own as bytes
                                ' arrive), through SerialPort's own OnDataReceived, which calls each
                                ' handler subscribed to it: the program's com2_DataReceived.
                                Dim raise = Sub() GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(SerialDataReceivedEventArgs)}, Nothing).Invoke(com2, {Nothing})
                                ' Timer3 asks for the weight every 7 s: "S11 1250" CR LF comes back.
                                weighed = WaitFor(Function() com2.BytesToRead >= 10, 10000)
                                raise()
                                qty = f.txtQtyX.Text
                                scale.SendBarcode("6291041500213")
                                scanned = WaitFor(Function() com2.BytesToRead >= 18, 5000)
                                raise()
                                ' A weight that comes in two pieces, the first ending at its tag: each whole
                                ' line is handled once, so the product is not added again.
                                scale.Weight = 2000
                                Using device As New FileStream(dir & "/scale", FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
                                    device.Write(Text.Encoding.ASCII.GetBytes("S11"), 0, 3)
                                    device.Flush()
                                    WaitFor(Function() com2.BytesToRead >= 3, 5000)
                                    raise()
                                    device.Write(Text.Encoding.ASCII.GetBytes(" 2000" & vbCrLf), 0, 7)
                                End Using
                                WaitFor(Function() com2.BytesToRead >= 7, 5000)
                                raise()
                                qty2 = f.txtQtyX.Text
                                For Each r As DataGridViewRow In f.DataGridView1.Rows
                                    rows.Add({r.Cells(2).Value, r.Cells(4).Value})
                                Next
                            Catch ex As Exception
                                failure = ex
                            Finally
                                f.Close()
                            End Try
                        End Sub
                    work.Start()
                End Sub)

            SignIn()
            menu.btnQuotation.PerformClick()
            Forms.frmQuotationButtonUI.btnNQ.PerformClick()

            Assert.Null(failure)
            Assert.Empty(Dialogs.Messages)
            Assert.True(weighed)
            Assert.Equal("1.25", qty)
            Assert.True(scanned)
            Assert.Single(rows)
            Assert.Equal("Apples", rows(0)(0))
            Assert.Equal(1.25, Val(rows(0)(1)))
            Assert.Equal("2", qty2)
        Finally
            work.Dispose()
            Forms.frmQuotation.Dispose()
            If com2 IsNot Nothing Then com2.Close()
            scale.Close()
            Forms.frmQuotationButtonUI.Close()
            menu.Close()
            socat.Kill()
            Directory.Delete(dir, True)
        End Try
    End Sub
End Class
