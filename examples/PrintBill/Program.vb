''' <summary>
''' Plays the host's part: prints one internal sales bill through IISPrint and writes the filled
''' report out as text. Arguments: store code, bill date (yyyy-MM-dd), series, bill number and,
''' optionally, the copy mode.
''' </summary>
Module Program
    Sub Main(ByVal args() As String)
        Dim print As IISPrint = New WelmeRo
        print.StoreCode = CInt(args(0))
        print.TransactionDate = Date.ParseExact(args(1), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        print.TransactionSeries = args(2)
        print.TransactionNumber = CInt(args(3))
        print.Mode = If(args.Length > 4, args(4), "")

        Dim report As XtraReport = CType(print.CreatePrint(), XtraReport)
        For Each band As XRControl In report.Bands
            Console.WriteLine("[" & band.Name & "]")
            WriteControls(band.Controls)
        Next
        If report.Watermark.Text <> "" Then Console.WriteLine("Watermark: " & report.Watermark.Text)
    End Sub

    ''' <summary>The Name and Text of each control, row and cell that has text, depth first.</summary>
    Private Sub WriteControls(ByVal controls As IEnumerable(Of XRControl))
        For Each control As XRControl In controls
            If control.Text <> "" Then Console.WriteLine(control.Name & ": " & control.Text.Replace(vbCrLf, " / "))
            WriteControls(control.Controls)
        Next
    End Sub
End Module
