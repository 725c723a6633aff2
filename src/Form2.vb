Public Class Form2
    ''' <summary>
    ''' Prompts for a site name, builds a www address ending in .com and opens it; the three
    ''' handlers below repeat this with only the top-level suffix changed.
    ''' </summary>
    Private Sub comBTN_Click(sender As Object, e As EventArgs) Handles comBTN.Click
        Dim search As String = InputBox("Type in the name of the website (ex. google)")
        ' EscapeDataString percent-encodes the typed name, so "my site" becomes "my%20site" rather
        ' than leaving a space in the address.
        Dim link As String = "http://www." & Uri.EscapeDataString(search) & ".com"
        ' Process.Start with a URL hands it to the default browser.
        Process.Start(link)
    End Sub

    Private Sub govBTN_Click(sender As Object, e As EventArgs) Handles govBTN.Click
        Dim search As String = InputBox("Type in the name of the website (ex. google)")
        Dim link As String = "http://www." & Uri.EscapeDataString(search) & ".gov"
        Process.Start(link)
    End Sub

    Private Sub orgBTN_Click(sender As Object, e As EventArgs) Handles orgBTN.Click
        Dim search As String = InputBox("Type in the name of the website (ex. google)")
        Dim link As String = "http://www." & Uri.EscapeDataString(search) & ".org"
        Process.Start(link)
    End Sub

    Private Sub netBTN_Click(sender As Object, e As EventArgs) Handles netBTN.Click
        Dim search As String = InputBox("Type in the name of the website (ex. google)")
        Dim link As String = "http://www." & Uri.EscapeDataString(search) & ".net"
        Process.Start(link)
    End Sub
End Class
