' Keeps reminders as comma-separated lines in reminder.txt, resolved against the current working
' directory. Button2 asks for the reminder text, a remind-on date and a due date, re-prompting
' until each date parses, then appends one line. LoadReminders reads that file back and splits
' each line into the same three fields. Button1 opens a web page through the shell.
Imports System.IO

Public Class Form4
    Sub LoadReminders()
        If File.Exists("reminder.txt") Then
            Dim lines As String() = File.ReadAllLines("reminder.txt")
            For Each line As String In lines
                ' Fields are taken by position in the order Button2 writes them: text, remind-on
                ' date, then due date.
                Dim parts As String() = line.Split(","c)
                Dim text As String = parts(0).Trim()
                Dim remindDate As String = DateTime.Parse(parts(1).Trim())
                Dim actualDate As String = DateTime.Parse(parts(2).Trim())
            Next

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Process.Start("https://mainsite.example")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim reminderText, reminderDate As String
        Dim day, actualDate As Date

        reminderText = InputBox("What do you want to be reminded about?")
        reminderDate = InputBox("What date will you be reminded on? (ex.YYYY-MM-DD)")

        ' Keeps asking until TryParse succeeds, so day holds a valid date after the loop.
        While Not DateTime.TryParse(reminderDate, day)
            MessageBox.Show("Please provide a valid date with the format (2024-11-14): YYYY-MM-DD")
            reminderDate = InputBox("What date will you be reminded on? (ex.YYYY-MM-DD)")
        End While


        Dim secondDate As String

        secondDate = InputBox("What date is your reminder for? (ex.YYYY-MM-DD)")

        While Not DateTime.TryParse(secondDate, actualDate)
            MessageBox.Show("Please provide a valid date with the format (2024-11-14): YYYY-MM-DD")
            secondDate = InputBox("What date is your reminder for? (ex.YYYY-MM-DD)")
        End While

        MessageBox.Show("You will be reminded the text " & reminderText & ", on " & day & " for the actual date " & actualDate & ".")

        ' The dates are saved exactly as typed, not re-formatted, so LoadReminders must be able to
        ' parse them again.
        Dim reminderEntry As String = reminderText & "," & reminderDate & "," & secondDate
        File.AppendAllText("reminder.txt", reminderEntry & Environment.NewLine)

    End Sub
End Class
