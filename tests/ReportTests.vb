Public Class ReportTests
    <Fact>
    Public Sub NewReportLaysOutItsBandsImagesAndDesignedTexts()
        Dim report As New RISHeaderPrint4MirevioNew

        Assert.Equal(New Type() {GetType(DetailBand), GetType(PageHeaderBand), GetType(PageFooterBand), GetType(GroupHeaderBand), GetType(ReportHeaderBand), GetType(ReportFooterBand)}, _
                     report.Bands.Select(Function(band) band.GetType()).ToArray())
        Assert.Contains(report.XrPictureBox1, report.XrPanel2.Controls)
        Assert.NotNull(report.XrPictureBox1.Image)
        Assert.NotNull(report.XrPictureBox2.Image)
        Assert.Equal("TIN and CST numbers", report.lblCurrentCustDetails2.Text)
        Assert.Equal("(A Division of Mirevio Industries Limited)", report.CellAddress2.Text)
        Assert.Equal("Checked By", report.XrLabel12.Text)
        Assert.Contains(report.XrTableRow25, report.XrTable7.Rows)
        Assert.Same(report.CellTotal9, report.XrTableRow25.Cells(8))
    End Sub
End Class
