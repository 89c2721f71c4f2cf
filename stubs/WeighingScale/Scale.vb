' Stand-in for the weighing scale (a scanner-scale on a serial port) that frmQuotation talks to
' through com2. It sits on the device end of a pseudo-terminal pair whose other end the program
' opens as its port. Commands end in CR or LF: "S01" (enable) gets no answer, "S11" (weight
' request) is answered "S11 nnnn" with the weight in grams; a scanned barcode goes out as
' "S08<barcode>". Replies end in CR LF, a terminator the device can be set to (Mono's RichTextBox,
' where the program gathers the replies, does not split lines at a lone CR).

Public Class Scale

    Private ReadOnly portName As String
    Private input As FileStream
    Private output As FileStream

    ''' <summary>Weight on the plate in grams, sent in answer to "S11".</summary>
    Public Property Weight As Integer

    Public Sub New(portName As String)
        Me.portName = portName
    End Sub

    ' Two streams on the same terminal: one read by the listening thread, one written by Send.
    Public Sub Open()
        input = New FileStream(portName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        output = New FileStream(portName, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Dim listener As New Thread(AddressOf Listen)
        listener.IsBackground = True
        listener.Start()
    End Sub

    Private Sub Listen()
        Dim command As New StringBuilder
        Dim b(0) As Byte
        Try
            While input.Read(b, 0, 1) = 1
                If b(0) = 13 OrElse b(0) = 10 Then
                    If command.ToString() = "S11" Then Send("S11 " & Weight.ToString("0000"))
                    command.Clear()
                Else
                    command.Append(ChrW(b(0)))
                End If
            End While
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is ObjectDisposedException
            ' The port was closed.
        End Try
    End Sub

    Public Sub SendBarcode(code As String)
        Send("S08" & code)
    End Sub

    Private Sub Send(text As String)
        SyncLock Me
            Dim bytes = Encoding.ASCII.GetBytes(text & vbCrLf)
            output.Write(bytes, 0, bytes.Length)
            output.Flush()
        End SyncLock
    End Sub

    Public Sub Close()
        output?.Close()
        input?.Close()
    End Sub

End Class
