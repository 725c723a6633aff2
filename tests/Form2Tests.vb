''' <summary>
''' Opens Form2 from Form1's Button2. Each of its four site buttons must show exactly one prompt for
''' a site name, and that prompt takes "example".
''' </summary>
Public Class Form2Tests
    Inherits WindowTest

    <Fact> Sub PortalJumperAsksTheSiteNameThenHandsTheAddressOn()
        Answering(AddressOf Forms.Form1.Show)
        Forms.Form1.Button2.PerformClick()
        Assert.True(Forms.Form2.Visible)
        For Each site As Button In {Forms.Form2.comBTN, Forms.Form2.govBTN, Forms.Form2.orgBTN, Forms.Form2.netBTN}
            ' Mono cannot hand an address to a browser, so Process.Start throws here.
            Dim said = Answering(Sub() Assert.Throws(Of ComponentModel.Win32Exception)(AddressOf site.PerformClick), "example")
            Assert.Equal({"Type in the name of the website (ex. google)"}, said)
        Next
    End Sub
End Class
