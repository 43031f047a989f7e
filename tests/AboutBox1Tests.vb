''' <summary>
''' Shows the about box modelessly, checks its title, labels and logo, then checks that OK closes
''' and disposes it.
''' </summary>
Public Class AboutBox1Tests

    Private Shared Function Find(Of T As Control)(box As Form, name As String) As T
        ' Also searches nested controls; Single fails the test if the name matches no control or
        ' several.
        Return CType(box.Controls.Find(name, True).Single(), T)
    End Function

    <Fact>
    Public Sub ShowsTheEntryAssemblysInfo()
        Using box As New AboutBox1()
            ' Show raises Load, so text set there is in place before the checks.
            box.Show()
            Assert.Equal("About Test Title", box.Text)
            Assert.Equal("Test Product", Find(Of Label)(box, "LabelProductName").Text)
            Assert.Equal("Version 2.3.4.5", Find(Of Label)(box, "LabelVersion").Text)
            Assert.Equal("Test Copyright", Find(Of Label)(box, "LabelCopyright").Text)
            Assert.Equal("Test Company", Find(Of Label)(box, "LabelCompanyName").Text)
            Assert.NotNull(Find(Of PictureBox)(box, "LogoPictureBox").Image)
        End Using
    End Sub

    <Fact>
    Public Sub OkClosesAModelessBox()
        Using box As New AboutBox1()
            box.Show()
            Find(Of Button)(box, "OKButton").PerformClick()
            ' Closing a form opened with Show disposes it, so IsDisposed proves OK really closed
            ' the box.
            Assert.True(box.IsDisposed)
        End Using
    End Sub
End Class
