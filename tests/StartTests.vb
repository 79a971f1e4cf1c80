Imports karbordi

''' <summary>Opens the main form the way the program's start does, and shows it.</summary>
Friend Class Program
    Inherits Global.karbordi.My.MyApplication

    Shared Function Open() As Form1
        Dim app As New Program
        app.OnCreateMainForm()
        app.MainForm.Show()
        Return app.MainForm
    End Function
End Class

Public Class StartTests
    <Fact>
    Sub MainFormOpensWithItsResources()
        Using f = Program.Open()
            Assert.True(f.Visible)
            Assert.Equal(New Size(81, 96), f.PictureBox1.Size)
            Assert.NotNull(f.PictureBox3.Image)
            Assert.Contains("www.sample-blog.example", f.Label6.Text)
        End Using
    End Sub
End Class
