Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Net.NetworkInformation
Imports System.Security.Cryptography
Imports System.Text
Imports CrystalDecisions.CrystalReports.Engine

Module ConnectionString
    ''' <summary>
    ''' Read once from the application settings when the module is first used; every helper below
    ''' opens its own connection from it.
    ''' </summary>
    Public cs As String = ReadCS()
    ''' <summary>
    ''' Shared by the forms, which assign a new connection, command or reader into these fields, so
    ''' each assignment replaces whatever an earlier caller left here.
    ''' </summary>
    Public con As SqlConnection = Nothing
    Public cmd As SqlCommand = Nothing
    Public cmd2 As SqlCommand = Nothing
    Public rdr As SqlDataReader = Nothing
    Public adp As SqlDataAdapter
    Public adp2 As SqlDataAdapter
    Public ds As DataSet
    Public dtable As DataTable
    Public dtable2 As DataTable

    ' Scratch values shared by the billing screens.
    Public strX As String
    Public BCode As String
    Public num1, num2, num3, num4, num5 As Double
    ''' <summary>
    ''' Set by frmQuotation.AddDataToGrid while it works out a promotion's free quantity and the
    ''' line discount percentage that stands for it.
    ''' </summary>
    Public QtyForFreeQty, TotalQty, TotalFQty, newTotalRate, DASDiscount As Double

    ' Key of the stored passwords (Registration.Password, EmailSetting.Password).
    Private ReadOnly CryptKey As New Rfc2898DeriveBytes("RetailPOS", Encoding.UTF8.GetBytes("RetailPOS-Key"), 1000)
    ''' <summary>
    ''' Both come from the same derivation, in this order: the first 32 bytes become the AES-256 key
    ''' and the next 16 the IV. Swapping the two lines would change both values, and stored
    ''' passwords would no longer decrypt.
    ''' </summary>
    Private ReadOnly KeyBytes As Byte() = CryptKey.GetBytes(32)
    Private ReadOnly IVBytes As Byte() = CryptKey.GetBytes(16)

    Public Function ReadCS() As String
        Return My.Settings.RetailPOSConnectionString
    End Function

    ''' <summary>
    ''' Text is encoded as UTF-16 (Encoding.Unicode), encrypted with the fixed key and IV, then
    ''' Base64-encoded. The same input therefore always gives the same output, which lets
    ''' frmConfirmAdmin compare an encrypted password inside a WHERE clause.
    ''' </summary>
    Public Function Encrypt(ByVal clearText As String) As String
        Using aes As Aes = Aes.Create()
            Dim clearBytes As Byte() = Encoding.Unicode.GetBytes(clearText)
            Return Convert.ToBase64String(aes.CreateEncryptor(KeyBytes, IVBytes).TransformFinalBlock(clearBytes, 0, clearBytes.Length))
        End Using
    End Function

    ''' <summary>
    ''' Reverses Encrypt in the opposite order: Base64 decode, AES decrypt with the same key and IV,
    ''' then UTF-16 decode. Input that is not Base64 throws a FormatException.
    ''' </summary>
    Public Function Decrypt(ByVal cipherText As String) As String
        Using aes As Aes = Aes.Create()
            Dim cipherBytes As Byte() = Convert.FromBase64String(cipherText)
            Return Encoding.Unicode.GetString(aes.CreateDecryptor(KeyBytes, IVBytes).TransformFinalBlock(cipherBytes, 0, cipherBytes.Length))
        End Using
    End Function

    ''' <summary>
    ''' Reads one rights column from the UserRights row for this user and module. No row, a NULL
    ''' value and a false value all give False, so a module without a rights row is denied. It is
    ''' private, and its two callers pass the fixed column names UR_View and UR_Save.
    ''' </summary>
    Private Function GetRight(ByVal UserID As String, ByVal ModuleName As String, ByVal RightColumn As String) As Boolean
        Using conn As New SqlConnection(cs)
            conn.Open()
            Using c As New SqlCommand("select " & RightColumn & " from UserRights where UserID=@d1 and ModuleName=@d2", conn)
                c.Parameters.AddWithValue("@d1", UserID)
                c.Parameters.AddWithValue("@d2", ModuleName)
                Dim r As Object = c.ExecuteScalar()
                Return r IsNot Nothing AndAlso Not IsDBNull(r) AndAlso CBool(r)
            End Using
        End Using
    End Function

    Public Function IsViewAllowed(ByVal UserID As String, ByVal ModuleName As String) As Boolean
        Return GetRight(UserID, ModuleName, "UR_View")
    End Function

    Public Function IsSaveAllowed(ByVal UserID As String, ByVal ModuleName As String) As Boolean
        Return GetRight(UserID, ModuleName, "UR_Save")
    End Function

    ''' <summary>
    ''' Adds one log row stamped with the local machine time at the moment of the call.
    ''' </summary>
    Public Sub LogFunc(ByVal UserID As String, ByVal Operation As String)
        Using conn As New SqlConnection(cs)
            conn.Open()
            Using c As New SqlCommand("insert into Logs(UserID,Date,Operation) values (@d1,@d2,@d3)", conn)
                c.Parameters.AddWithValue("@d1", UserID)
                c.Parameters.AddWithValue("@d2", DateTime.Now)
                c.Parameters.AddWithValue("@d3", Operation)
                c.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Gives 0 when MinSalesCost is NULL. When no product has that PID, ExecuteScalar returns
    ''' Nothing, Convert.ToString turns that into an empty string and Val turns that into 0, so an
    ''' unknown product also reads as 0.
    ''' </summary>
    Public Function GetMinSalesRate(ByVal ProductID As Integer) As Double
        Using conn As New SqlConnection(cs)
            conn.Open()
            Using c As New SqlCommand("select ISNULL(MinSalesCost,0) from Product where PID=@d1", conn)
                c.Parameters.AddWithValue("@d1", ProductID)
                Return Val(Convert.ToString(c.ExecuteScalar()))
            End Using
        End Using
    End Function

    ''' <summary>
    ''' If the Windows on-screen keyboard cannot start, only a message is shown and the exception
    ''' goes no further.
    ''' </summary>
    Public Sub OSKeyboard()
        Try
            Process.Start("osk.exe")
        Catch ex As Exception
            MessageBox.Show("On-screen keyboard could not be started" & vbCrLf & ex.Message, "Keyboard", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Reports only whether some network interface is up. No host is contacted, so a working local
    ''' network without internet access still returns True.
    ''' </summary>
    Public Function CheckForInternetConnection() As Boolean
        Return NetworkInterface.GetIsNetworkAvailable()
    End Function

    ''' <summary>
    ''' Sends one message with exactly one attachment, given as a file path. SSL stays on unless the
    ''' SmtpEnableSsl app setting is exactly "false"; a missing setting compares as unequal, so SSL
    ''' is also on then.
    ''' </summary>
    Public Sub SendMail1(ByVal From As String, ByVal SendTo As String, ByVal Body As String, ByVal Attachment As String, ByVal Subject As String, ByVal SMTPAddress As String, ByVal Port As Integer, ByVal Username As String, ByVal Password As String)
        Using msg As New MailMessage(From, SendTo, Subject, Body)
            msg.Attachments.Add(New Attachment(Attachment))
            Using client As New SmtpClient(SMTPAddress, Port)
                client.EnableSsl = Configuration.ConfigurationManager.AppSettings("SmtpEnableSsl") <> "false"
                client.Credentials = New Net.NetworkCredential(Username, Password)
                client.Send(msg)
            End Using
        End Using
    End Sub

    ' Prints the report on the printer set for this till (POSPrinterSetting), else on the default printer.
    Public Sub GetPrinterName(ByVal TillID As String, ByVal rpt As ReportDocument)
        ' Object, because ExecuteScalar returns Nothing when the till has no enabled row and
        ' DBNull when PrinterName is NULL; in both cases the report's printer is left unchanged.
        Dim printerName As Object
        Using conn As New SqlConnection(cs)
            conn.Open()
            Using c As New SqlCommand("select PrinterName from POSPrinterSetting where TillID=@d1 and IsEnabled='Yes'", conn)
                c.Parameters.AddWithValue("@d1", TillID)
                printerName = c.ExecuteScalar()
            End Using
        End Using
        If printerName IsNot Nothing AndAlso Not IsDBNull(printerName) Then rpt.PrintOptions.PrinterName = printerName
        ' Prints one collated copy; a start and end page of 0 asks Crystal Reports for all pages.
        rpt.PrintToPrinter(1, True, 0, 0)
    End Sub

    ' The quotation screen's rate, item discount and bill discount buttons follow the user's rights.
    Public Sub CheckURPOS(ByVal UserID As String)
        ' Each button is enabled only when the user's UR_Save flag is set, and the module names
        ' here must match the ModuleName values in UserRights exactly.
        frmQuotation.btnChangeRate.Enabled = IsSaveAllowed(UserID, "Change Price(POS)")
        frmQuotation.btnItemDiscount.Enabled = IsSaveAllowed(UserID, "Item Discount(POS)")
        frmQuotation.btnBillDiscount.Enabled = IsSaveAllowed(UserID, "Bill Discount(POS)")
    End Sub
End Module
