Imports System.IO
Public Class Form1
    Private filepath As String = "petData.txt"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim name As String = InputBox("Enter the name for your pet: ")
        ' InputBox returns an empty string on Cancel as well as on blank input, so both take this
        ' branch.
        If name = "" Then
            MessageBox.Show("Operation Failed: Blank Name")
        Else
            MessageBox.Show("Operation Complete")
            Label1.Text = name
            Dim species As String = InputBox("Enter the species of your pet: ")
            If species <> "" Then
                MessageBox.Show("Operation Complete")
                Label1.Text = name
                Label2.Text = "the " & species
            Else
                MessageBox.Show("Operation Failed: Blank Name")
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form2.Show()
    End Sub

    Private Sub customise_Click(sender As Object, e As EventArgs) Handles customise.Click
        Form3.Show()
        RemoveHandler Form3.ImageSelected, AddressOf OnImageSelected
        AddHandler Form3.ImageSelected, AddressOf OnImageSelected
    End Sub

    Public Sub OnImageSelected(selectedImage As String)
        ' Handle the selected image here
        Dim oldImage As Image = pbImage.Image
        ' Read from memory so the file is not kept locked while it is shown.
        pbImage.Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(selectedImage)))
        If oldImage IsNot Nothing Then oldImage.Dispose()
        pbImage.SizeMode = PictureBoxSizeMode.StretchImage
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form4.Show()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Declare object
        Dim reminderText As New List(Of String)
        Dim reminderDate As New List(Of Date)
        Dim actualDate As New List(Of Date)

        ' Read file
        If System.IO.File.Exists("reminder.txt") = True Then
            Dim lines() As String = System.IO.File.ReadAllLines("reminder.txt")

            For Each line As String In lines
                ' Splitting on every comma means reminder text containing a comma gives more than
                ' three items, so that line is skipped.
                Dim items() As String = line.Split(","c)

                ' Make sure the line contains exactly 3 items
                If items.Length = 3 Then
                    Dim text As String = items(0).Trim()
                    ' Date.Parse uses the current culture, and a value it cannot read throws,
                    ' which ends the load before any reminder is shown.
                    Dim date1 As Date = Date.Parse(items(1).Trim())
                    Dim date2 As Date = Date.Parse(items(2).Trim())

                    ' Add to List
                    reminderText.Add(text)
                    ' The three lists are always added to together, so index i refers to the same
                    ' reminder in each.
                    reminderDate.Add(date1)
                    actualDate.Add(date2)
                End If
            Next

            ' Display data
            For i As Integer = 0 To reminderDate.Count - 1

                ' If today is one of the reminder dates in the list...
                If reminderDate(i) = Date.Today Then
                    ' Create a NotifyIcon object
                    Dim notifyIcon As New NotifyIcon()

                    ' Set the icon properties
                    notifyIcon.Icon = SystemIcons.Information ' Use a default icon
                    notifyIcon.BalloonTipTitle = "Reminder For: " & actualDate(i)
                    notifyIcon.BalloonTipText = reminderText(i)
                    ' The icon must be visible for the balloon to show; the Sleep below keeps it
                    ' alive for the 5000 ms timeout, holding this thread five seconds per reminder
                    ' due today.
                    notifyIcon.Visible = True

                    ' Show the reminder notification
                    notifyIcon.ShowBalloonTip(5000)

                    ' Wait for the reminder to be displayed
                    System.Threading.Thread.Sleep(5000)

                    ' Dispose of the NotifyIcon object
                    notifyIcon.Dispose()
                End If
            Next
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        MessageBox.Show("hello")
    End Sub
End Class
