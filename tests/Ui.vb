<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a person would. Under Mono, InputBox, MessageBox and
''' OpenFileDialog are modal forms in Application.OpenForms, and a timer started here ticks
''' inside their modal loops.
''' </summary>
Friend Module Ui
    ReadOnly Property Forms As PixelPets.My.MyProject.MyForms
        Get
            Return PixelPets.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs action, then lets the windows' own timers run for half a second. Meanwhile each modal
    ''' box that opens is confirmed, once the next answer is typed into its empty field if it has
    ''' one. Returns what the boxes said, in order.
    ''' </summary>
    Function Answering(action As Action, ParamArray answers As String()) As List(Of String)
        Dim said As New List(Of String)
        Dim pending As New Queue(Of String)(answers)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub() Confirm(said, pending)
            timer.Start()
            action()
            Dim until As Date = Date.Now.AddMilliseconds(500)
            While Date.Now < until
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            End While
        End Using
        Return said
    End Function

    Private Sub Confirm(said As List(Of String), pending As Queue(Of String))
        Dim box As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
        If box Is Nothing Then Return
        Dim message As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        said.Add(If(message Is Nothing, box.Controls.OfType(Of Label)().Last().Text, message.GetValue(box)))
        For Each field As Control In box.Controls
            If TypeOf field Is TextBox OrElse (TypeOf field Is ComboBox AndAlso field.Text = "") Then field.Text = pending.Dequeue()
        Next
        box.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK" OrElse b.Text = "Open").PerformClick()
    End Sub
End Module

''' <summary>
''' Each test runs in a folder of its own, where reminder.txt is kept, and leaves no window open.
''' </summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Sub New()
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        Forms.Form3 = Nothing
        Forms.Form4 = Nothing
    End Sub
End Class
