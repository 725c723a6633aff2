Public Class Form3
    Public thing As String

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Raised only when the dialog closes with OK; cancelling raises nothing. Listeners get the
    ''' full file path.
    ''' </summary>
    Public Event ImageSelected(ByVal selectedImage As String)

    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click

        Dim openFileDialog As New OpenFileDialog()

        ' Filter to allow only image files (optional)
        openFileDialog.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.gif;*.bmp"
        openFileDialog.Title = "Upload a Image"

        ' Show the dialog and check if the user selected a file
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Get the selected image path
            Dim selectedImagePath As String = openFileDialog.FileName

            ' Raise the event to notify listeners that an image was selected
            RaiseEvent ImageSelected(selectedImagePath)
        End If
    End Sub

    ''' <summary>
    ''' Holds the last background colour applied; starts as White until Button1 is used.
    ''' </summary>
    Public publiccolor As System.Drawing.Color = Color.White
    Public publictext As System.Drawing.Color = Color.Black

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim userInput As String = InputBox("Enter the color name: ")
        ' Color.FromName does not throw on an unrecognised name; it returns a colour that is not a
        ' known colour.
        Dim strinput As String = LCase(userInput)

        ' Convert the color name to a Color object
        Dim selectedColor As Color = Color.FromName(strinput)
        ' An unknown name or a cancelled box gives a colour with no alpha, which a form can't take.
        If selectedColor.A = 0 Then Return

        publiccolor = selectedColor
        Me.BackColor = publiccolor

        ' These are the VB default form instances, so windows opened with New keep their own
        ' colour.
        Form1.BackColor = publiccolor
        Form2.BackColor = publiccolor
        Form4.BackColor = publiccolor

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim userInput As String = InputBox("Enter the color name: ")
        Dim strinput As String = LCase(userInput)

        ' Convert the color name to a Color object
        Dim selectedColor As Color = Color.FromName(strinput)
        If selectedColor.A = 0 Then Return

        publictext = selectedColor
        Me.ForeColor = publictext

        Form1.ForeColor = publictext
        Form2.ForeColor = publictext
        Form4.ForeColor = publictext

    End Sub

End Class
