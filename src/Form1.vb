''' <summary>
''' Shows pictures from ImageList1 chosen through ListBox1, in two modes switched from the menu. In
''' browse mode a pick shows the image at the same index; in quiz mode Button1 draws a random image
''' and each pick is checked against it. The Quiz flag decides which path a selection takes, and
''' NumeroBandiera carries the drawn index from Button1_Click to ControllaRisposta. Only positions
''' are compared, so each list item must sit at the same index as its image.
''' </summary>
Public Class Form1
    Dim NumeroBandiera As Integer
    Dim Quiz As Boolean

    Private Sub ListBox1_SelectedIndexChanged() Handles ListBox1.SelectedIndexChanged
        Label3.Text = ListBox1.SelectedIndex
        If Quiz = False Then
            PictureBox1.Image = ImageList1.Images(ListBox1.SelectedIndex)
        Else
            ControllaRisposta()
        End If

    End Sub
    Private Sub ControllaRisposta()
        If ListBox1.SelectedIndex = NumeroBandiera Then
            Label1.Text = "Esatto!"
        Else
            Label1.Text = "No, prova ancora."
        End If
    End Sub
    Private Sub Button1_Click() Handles Button1.Click
        Dim Generatore As New Random
        Randomize()
        ' Next(n) returns 0 to n-1, so with 5 images the index is 0 to 4, always valid for Images.
        NumeroBandiera = Generatore.Next(ImageList1.Images.Count)
        PictureBox1.Image = ImageList1.Images(NumeroBandiera)
        Label1.Text = "Che bandiera " + vbNewLine + " è questa?"
    End Sub
    Private Sub BandiereToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BandiereToolStripMenuItem.Click
        Quiz = False
        Button1.Visible = False
        Label1.Visible = False
        PictureBox1.Image = Nothing
    End Sub

    Private Sub QuizToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles QuizToolStripMenuItem.Click
        Quiz = True
        Button1.Visible = True
        Label1.Visible = True
        ' Draws the first picture at once, so answers are checked against a freshly drawn index.
        Button1.PerformClick()
    End Sub

    Private Sub GuidaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GuidaToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub EsciToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        Application.Exit()
    End Sub


End Class
