' Each test drives the program's windows as a person would: it picks in the list and clicks the menu and the button.
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own Form1, because xUnit builds a new instance of the class for every
    ''' test, and Dispose closes it afterwards.
    ''' </summary>
    Private ReadOnly Form As New Form1

    Public Sub New()
        ' Showing the form puts it in Application.OpenForms, which Dispose and the Guida and Esci
        ' tests depend on.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied to a list first, because closing a form removes it from OpenForms
        ' while the loop is running.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub Bandiere_ShowsTheFlagOfThePickedCountry()
        ' Quiz is clicked before Bandiere, so the asserts show that switching to Bandiere hides
        ' the quiz button and label and clears the picture.
        Form.QuizToolStripMenuItem.PerformClick()
        Form.BandiereToolStripMenuItem.PerformClick()
        Assert.False(Form.Button1.Visible)
        Assert.False(Form.Label1.Visible)
        Assert.Null(Form.PictureBox1.Image)

        ' The question is saved so the test can show that picking a country here leaves Label1
        ' unchanged.
        Dim question = Form.Label1.Text
        ' Picking index 17 must load a 48 by 32 image and write the index itself into Label3.
        Form.ListBox1.SelectedIndex = 17
        Assert.Equal(New Drawing.Size(48, 32), Form.PictureBox1.Image.Size)
        Assert.Equal("17", Form.Label3.Text)
        Assert.Equal(question, Form.Label1.Text)
    End Sub

    <Fact>
    Public Sub Quiz_OneCountryOnlyIsRight_AndNuovaBandieraAsksAgain()
        ' The order is reversed here to check that Quiz brings back the button, the label and an
        ' image.
        Form.BandiereToolStripMenuItem.PerformClick()
        Form.QuizToolStripMenuItem.PerformClick()
        Assert.True(Form.Button1.Visible)
        Assert.True(Form.Label1.Visible)
        Assert.NotNull(Form.PictureBox1.Image)
        Dim question = Form.Label1.Text
        Assert.Contains("Che bandiera", question)

        Dim right = 0
        ' Every entry is picked in turn, and exactly one may answer "Esatto!".
        For i = 0 To Form.ListBox1.Items.Count - 1
            Form.ListBox1.SelectedIndex = i
            If Form.Label1.Text = "Esatto!" Then
                right += 1
            Else
                Assert.Equal("No, prova ancora.", Form.Label1.Text)
            End If
        Next
        Assert.Equal(1, right)

        ' The image is cleared first, so a non-null image afterwards proves that Button1 loaded
        ' one while the question stayed the same.
        Form.PictureBox1.Image = Nothing
        Form.Button1.PerformClick()
        Assert.Equal(question, Form.Label1.Text)
        Assert.NotNull(Form.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub Guida_OpensTheHelpWindow()
        Form.GuidaToolStripMenuItem.PerformClick()
        Dim help = Application.OpenForms("Form2")
        Assert.True(help.Visible)
        Assert.Equal("Guida", help.Text)
    End Sub

    <Fact>
    Public Sub Esci_EndsTheProgramsForms()
        ' Guida is opened first, so Esci must also close the help window to leave no open forms.
        Form.GuidaToolStripMenuItem.PerformClick()
        Form.EsciToolStripMenuItem.PerformClick()
        Assert.Equal(0, Application.OpenForms.Count)
        Assert.True(Form.IsDisposed)
    End Sub
End Class
