''' <summary>
''' Opens Form4 from Form1's Button4, then checks its website button, how it appends reminders to
''' reminder.txt, and how LoadReminders handles a short line.
''' </summary>
Public Class Form4Tests
    Inherits WindowTest

    <Fact> Sub MainWebsiteHandsTheAddressOn()
        Answering(AddressOf Forms.Form1.Show)
        Forms.Form1.Button4.PerformClick()
        ' Mono cannot hand an address to a browser, so Process.Start throws here.
        Assert.Throws(Of ComponentModel.Win32Exception)(AddressOf Forms.Form4.Button1.PerformClick)
    End Sub

    <Fact> Sub GeraldReminderAsksAgainForABadDateThenAppendsTheLine()
        File.WriteAllText("reminder.txt", "Old news,2020-01-01,2020-01-01" & Environment.NewLine)
        Answering(AddressOf Forms.Form1.Show)
        Forms.Form1.Button4.PerformClick()
        ' "soon" fails as a date, so the third box is the re-prompt, which takes the first of the
        ' two dates.
        Dim said = Answering(AddressOf Forms.Form4.Button2.PerformClick, "Feed Gerald", "soon", "2026-12-20", "2026-12-24")
        Assert.Equal("Please provide a valid date with the format (2024-11-14): YYYY-MM-DD", said(2))
        ' The new reminder is appended after the existing line as three comma-separated fields.
        Assert.Equal({"Old news,2020-01-01,2020-01-01", "Feed Gerald,2026-12-20,2026-12-24"}, File.ReadAllLines("reminder.txt"))
    End Sub

    <Fact> Sub LoadRemindersReadsTheFileGeraldReminderWrites()
        ' A line with fewer than three fields throws.
        File.WriteAllText("reminder.txt", "Feed Gerald" & Environment.NewLine)
        ' LoadReminders is called directly, without showing Form4.
        Assert.Throws(Of IndexOutOfRangeException)(AddressOf Forms.Form4.LoadReminders)
    End Sub
End Class
