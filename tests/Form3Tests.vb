''' <summary>
''' Opens Form3 from Form1's customise button and checks how its buttons change Form1's picture and
''' every form's colours.
''' </summary>
Public Class Form3Tests
    Inherits WindowTest

    <Fact> Sub UploadImageShowsTheChosenFileStretchedInForm1()
        ' Kept out of the folder the dialog opens in, where Mono would draw it in a thread of its own.
        Dim picture As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Folder, "pictures")).FullName, "pet.png")
        ' The 30 by 20 size marks the chosen file, so the later size check proves the picture came
        ' from it.
        Using pet As New Bitmap(30, 20)
            pet.Save(picture, Imaging.ImageFormat.Png)
        End Using
        Answering(AddressOf Forms.Form1.Show)
        Forms.Form1.customise.PerformClick()
        Answering(AddressOf Forms.Form3.btnUpload.PerformClick, picture)
        Assert.Equal(New Size(30, 20), Forms.Form1.pbImage.Image.Size)
        Assert.Equal(PictureBoxSizeMode.StretchImage, Forms.Form1.pbImage.SizeMode)
    End Sub

    <Fact> Sub ChangeFormColourColoursTheFourForms()
        Answering(AddressOf Forms.Form1.Show)
        Forms.Form1.customise.PerformClick()
        Answering(AddressOf Forms.Form3.Button1.PerformClick, "Red")
        ' A single colour name is applied to all four forms.
        For Each window As Form In {Forms.Form3, Forms.Form1, Forms.Form2, Forms.Form4}
            Assert.Equal(Color.Red, window.BackColor)
        Next
        ' An unrecognised name leaves the colour already set.
        Answering(AddressOf Forms.Form3.Button1.PerformClick, "rde")
        Assert.Equal(Color.Red, Forms.Form1.BackColor)
    End Sub

    <Fact> Sub ChangeTextColourColoursTheFourFormsText()
        Answering(AddressOf Forms.Form1.Show)
        Forms.Form1.customise.PerformClick()
        Answering(AddressOf Forms.Form3.Button2.PerformClick, "Blue")
        For Each window As Form In {Forms.Form3, Forms.Form1, Forms.Form2, Forms.Form4}
            Assert.Equal(Color.Blue, window.ForeColor)
        Next
        Answering(AddressOf Forms.Form3.Button2.PerformClick, "rde")
        Assert.Equal(Color.Blue, Forms.Form1.ForeColor)
    End Sub
End Class
