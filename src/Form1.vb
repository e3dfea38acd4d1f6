''' <summary>
''' A Boolean flag switches the form between browsing and a guessing quiz, pairing each list
''' position with the image at that position in ImageList1. When browsing, picking an entry shows
''' its image. In quiz mode, Button1 draws a random index and picking an entry is checked against
''' it. The quiz menu item clicks Button1 itself, so an image appears at once.
''' </summary>
Public Class Form1
    Private NumeroBandiera As Integer
    Private Quiz As Boolean

    Private Sub ListBox1_SelectedIndexChanged() Handles ListBox1.SelectedIndexChanged
        Label3.Text = ListBox1.SelectedIndex
        If Quiz = False Then
            PictureBox1.Image = ImageList1.Images(ListBox1.SelectedIndex)
        Else
            ControllaRisposta()
        End If

    End Sub

    Private Sub ControllaRisposta()
        ' An answer counts as right only when the selected position equals the drawn index, so the
        ' list order must follow the image order.
        If ListBox1.SelectedIndex = NumeroBandiera Then
            Label1.Text = "Esatto!"

        Else
            Label1.Text = "No, prova ancora."
        End If
    End Sub

    Private Sub Button1_Click() Handles Button1.Click
        Dim Caso As New Random
        Randomize()
        ' Next(n) returns 0 to n-1, so five images give an index from 0 to 4.
        NumeroBandiera = Caso.Next(ImageList1.Images.Count)
        PictureBox1.Image = ImageList1.Images(NumeroBandiera)
        Label1.Text = "Che bandiera " & vbCrLf & " è questa?"

    End Sub

    Private Sub BandiereToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BandiereToolStripMenuItem.Click
        ' With the flag cleared, later selections show images instead of being checked.
        Quiz = False
        Button1.Visible = False
        Label1.Visible = False
        PictureBox1.Image = Nothing
    End Sub

    Private Sub QuizToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuizToolStripMenuItem.Click
        Quiz = True
        Button1.Visible = True
        Label1.Visible = True
        Button1.PerformClick()

    End Sub

    Private Sub GuidaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuidaToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        Application.Exit()
    End Sub
End Class
