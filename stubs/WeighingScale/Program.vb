' Stand-in for the weighing scale: runs the Scale on the given port (the device end of a
' pseudo-terminal pair) and takes its weight and scans from stdin: "w <grams>", "b <barcode>", "q".

Module Program

    Sub Main(args As String())
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: mono WeighingScale.exe <port>   then on stdin: w <grams> | b <barcode> | q")
            Environment.Exit(2)
        End If
        Dim scale As New Scale(args(0))
        scale.Open()
        Dim line = Console.ReadLine()
        While line IsNot Nothing AndAlso line <> "q"
            If line.StartsWith("w ") Then scale.Weight = CInt(line.Substring(2))
            If line.StartsWith("b ") Then scale.SendBarcode(line.Substring(2))
            line = Console.ReadLine()
        End While
        scale.Close()
    End Sub

End Module
