''' <summary>
''' Drives Form1 through Answering, which confirms each modal box with the next queued answer and
''' returns the boxes' messages in order, then checks labels, picture and reminder balloons.
''' Reminder tests write reminder.txt into the test's own working folder before showing Form1,
''' because the form reads it while loading.
''' </summary>
Public Class Form1Tests
    Inherits WindowTest

    <Fact> Sub StartShowsGeraldTheGerbilInForm1()
        Dim app As PixelPets.My.MyApplication = PixelPets.My.MyProject.Application
        Dim main As PixelPets.Form1 = Forms.Form1
        Dim picture As Size
        ' The handler reads the picture once the form is on screen, then queues Close with
        ' BeginInvoke so it runs after the handler returns, which lets Run exit.
        AddHandler main.Shown, Sub()
                                   picture = main.pbImage.Image.Size
                                   main.BeginInvoke(New Action(AddressOf main.Close))
                               End Sub
        ' Run returns once its main form closes.
        Answering(Sub() app.Run(New String() {}))
        Assert.Equal(PixelPets.My.Resources.close_up_of_a_cute_gerbil_free_photo.Size, picture)
        Assert.Equal("Gerald", main.Label1.Text)
        Assert.Equal("the Gerbil", main.Label2.Text)
    End Sub

    <Fact> Sub HelloShowsOnceThenChangeNameSetsNameAndSpecies()
        Assert.Equal({"hello"}, Answering(AddressOf Forms.Form1.Show))
        ' "Pip" and "Hamster" fill the two input boxes in order. The confirmation boxes between
        ' them have no text field, so they take no answer.
        Dim said = Answering(AddressOf Forms.Form1.Button1.PerformClick, "Pip", "Hamster")
        Assert.Equal({"Enter the name for your pet: ", "Operation Complete", "Enter the species of your pet: ", "Operation Complete"}, said)
        Assert.Equal("Pip", Forms.Form1.Label1.Text)
        Assert.Equal("the Hamster", Forms.Form1.Label2.Text)
    End Sub

    <Fact> Sub BlankNameFailsAndLeavesTheLabels()
        Answering(AddressOf Forms.Form1.Show)
        ' Only one answer is queued. A blank name ends the click at the failure box, so the queue
        ' is never read empty.
        Dim said = Answering(AddressOf Forms.Form1.Button1.PerformClick, "")
        Assert.Equal({"Enter the name for your pet: ", "Operation Failed: Blank Name"}, said)
        Assert.Equal("Gerald", Forms.Form1.Label1.Text)
        Assert.Equal("the Gerbil", Forms.Form1.Label2.Text)
    End Sub

    <Fact> Sub ReminderDueTodayShowsWhenForm1Loads()
        ' A reminder shows when its second field is today's date.
        File.WriteAllText("reminder.txt", "Feed Gerald," & Date.Today.ToString("yyyy-MM-dd") & ",2026-12-01" & vbLf)
        Assert.Equal({"Feed Gerald"}, BalloonsWhileLoading())
    End Sub

    <Fact> Sub ReminderDueAnotherDayOrWithoutThreeFieldsShowsNone()
        Dim today As String = Date.Today.ToString("yyyy-MM-dd")
        ' The first line's date is past. The second line splits into four fields because of the
        ' comma in its name.
        File.WriteAllLines("reminder.txt", {"Old news,2020-01-01,2020-01-01", "Feed, Gerald," & today & "," & today})
        Assert.Empty(BalloonsWhileLoading())
    End Sub

    ''' <summary>
    ''' Shows Form1 and returns the reminder balloons that show while it loads. Form1_Load holds
    ''' its thread while they show, so they are watched from another.
    ''' </summary>
    Private Function BalloonsWhileLoading() As List(Of String)
        Dim seen As New List(Of String)
        Dim loading As Boolean = True
        Dim watcher As New Threading.Thread(
            Sub()
                While loading
                    Try
                        ' ToArray takes a snapshot before filtering, and each balloon's text is
                        ' kept only once.
                        For Each balloon In Application.OpenForms.Cast(Of Form)().ToArray().Where(Function(f) f.GetType().Name = "BalloonWindow")
                            If Not seen.Contains(balloon.Text) Then seen.Add(balloon.Text)
                        Next
                    Catch ex As InvalidOperationException
                        ' The list of open forms changed while it was read: read it again.
                    End Try
                    Threading.Thread.Sleep(50)
                End While
            End Sub)
        watcher.Start()
        Answering(AddressOf Forms.Form1.Show)
        loading = False
        ' Join makes sure the watcher has stopped before seen is returned.
        watcher.Join()
        Return seen
    End Function
End Class
