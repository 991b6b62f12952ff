Imports Oceania_e_australia

' Each test starts the program through its real start, My.MyApplication.Main, on a thread of its own,
' and works Form1 on that thread as a user does, through its menu, list and button.
Public Class ProgrammaTests
    Implements IDisposable
    ''' <summary>
    ''' Runs the whole program, message loop included; Dispose and the Esci test wait for this
    ''' thread to end.
    ''' </summary>
    Private Programma As Thread
    Private Finestra As Form1

    ''' <summary>
    ''' Polls up to 200 times, 50 ms apart, so about ten seconds, for a Form1 whose handle exists,
    ''' because Invoke needs that handle.
    ''' </summary>
    Public Sub New()
        Programma = New Thread(Sub() Oceania_e_australia.My.MyApplication.Main(New String() {}))
        ' Windows Forms windows and their message loop need a single-threaded apartment.
        Programma.SetApartmentState(ApartmentState.STA)
        Programma.Start()
        For i = 1 To 200
            Finestra = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
            If Finestra IsNot Nothing AndAlso Finestra.IsHandleCreated Then Return
            Thread.Sleep(50)
        Next
        Throw New TimeoutException("Form1 did not open")
    End Sub

    ' Closing the main window ends the program.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' After the Esci test the program has already ended, so the form is closed only while the
        ' thread still runs; closing the main window is what lets Join return.
        If Programma.IsAlive Then Finestra.Invoke(Sub() Finestra.Close())
        Assert.True(Programma.Join(10000), "the program did not end")
    End Sub

    ''' <summary>
    ''' Runs the function on the form's own thread through Invoke and casts the boxed result back to
    ''' T.
    ''' </summary>
    Private Function Su(Of T)(Azione As Func(Of T)) As T
        Return CType(Finestra.Invoke(Azione), T)
    End Function

    Private Sub Fai(Azione As Action)
        Finestra.Invoke(Azione)
    End Sub

    ' The blank placeholder flags all look alike: give each a colour of its own, so that a flag shows its index.
    Private Sub Colora()
        Fai(Sub()
                ' The depth is set before any image is added, so each placeholder keeps the red
                ' value that Mostrata reads back.
                Finestra.ImageList1.ColorDepth = ColorDepth.Depth24Bit
                Finestra.ImageList1.Images.Clear()
                For i = 0 To 16
                    Dim Bandiera As New Bitmap(16, 16)
                    Using g = Graphics.FromImage(Bandiera)
                        ' Index i gets red i × 10, from 0 to 160; for example flag 11 is red 110.
                        g.Clear(Color.FromArgb(i * 10, 0, 0))
                    End Using
                    Finestra.ImageList1.Images.Add(Bandiera)
                Next
            End Sub)
    End Sub

    Private Function Mostrata() As Integer
        ' Reverses Colora with integer division: red 110 \ 10 gives index 11.
        Return Su(Function() CType(Finestra.PictureBox1.Image, Bitmap).GetPixel(0, 0).R \ 10)
    End Function

    Private Function Rispondi(Paese As Integer) As String
        Return Su(Function()
                      ' The label is read in the same Invoke, right after the selection, so it
                      ' holds the form's reply to that country.
                      Finestra.ListBox1.SelectedIndex = Paese
                      Return Finestra.Label1.Text
                  End Function)
    End Function

    <Fact>
    Public Sub Avvio_apre_Form1_con_17_paesi_e_17_bandiere()
        Assert.True(Su(Function() Finestra.Visible))
        Assert.Equal(17, Su(Function() Finestra.ListBox1.Items.Count))
        Assert.Equal(17, Su(Function() Finestra.ImageList1.Images.Count))
    End Sub

    <Fact>
    Public Sub Bandiere_mostra_la_bandiera_del_paese_scelto()
        Colora()
        Fai(Sub() Finestra.QuizToolStripMenuItem.PerformClick())
        Fai(Sub() Finestra.BandiereToolStripMenuItem.PerformClick())
        ' Before any country is chosen in this mode, no flag is shown and the quiz controls are
        ' hidden.
        Assert.Null(Su(Function() Finestra.PictureBox1.Image))
        Assert.False(Su(Function() Finestra.Button1.Visible OrElse Finestra.Label1.Visible))
        ' Choosing country 11 should show flag 11, read back as red 110, and put its index in
        ' Label3.
        Rispondi(11)
        Assert.Equal(11, Mostrata())
        Assert.Equal("11", Su(Function() Finestra.Label3.Text))
    End Sub

    <Fact>
    Public Sub Quiz_mostra_una_bandiera_e_un_solo_paese_e_esatto()
        Colora()
        Fai(Sub() Finestra.QuizToolStripMenuItem.PerformClick())
        Assert.True(Su(Function() Finestra.Button1.Visible AndAlso Finestra.Label1.Visible))
        Assert.Equal("Che bandiera " & vbNewLine & " è questa?", Su(Function() Finestra.Label1.Text))
        Dim Bandiera = Mostrata()
        For Paese = 0 To 16
            ' Exactly one of the 17 countries, the one matching the flag shown, must get
            ' "Esatto!".
            Assert.Equal(If(Paese = Bandiera, "Esatto!", "No, prova ancora."), Rispondi(Paese))
        Next
    End Sub

    <Fact>
    Public Sub Nuova_bandiera_estrae_una_nuova_bandiera_fra_le_17()
        Colora()
        Fai(Sub() Finestra.QuizToolStripMenuItem.PerformClick())
        Dim Viste As New HashSet(Of Integer)
        For i = 1 To 40
            Thread.Sleep(20)
            Fai(Sub() Finestra.Button1.PerformClick())
            Dim Bandiera = Mostrata()
            Assert.InRange(Bandiera, 0, 16)
            ' Clearing first makes the next choice a change of selection, even when the same flag
            ' is drawn twice in a row.
            Fai(Sub() Finestra.ListBox1.ClearSelected())
            Assert.Equal("Esatto!", Rispondi(Bandiera))
            Viste.Add(Bandiera)
        Next
        ' Forty draws that all land on one of 17 flags would mean the button draws nothing new.
        Assert.True(Viste.Count > 1, "always the same flag")
    End Sub

    <Fact>
    Public Sub Guida_apre_Form2_anche_dopo_che_e_stata_chiusa()
        ' The second round checks that the help window opens again after the first one was closed.
        For Volta = 1 To 2
            Fai(Sub() Finestra.GuidaToolStripMenuItem.PerformClick())
            ' Single also checks that each click leaves exactly one help window open.
            Dim Guida = Application.OpenForms.OfType(Of Form2)().Single()
            Assert.Equal("Guida", Su(Function() Guida.Text))
            Dim Testo = Su(Function() Guida.Label1.Text)
            For Each Voce In {"Bandiere", "Quiz", "Nuova bandiera", "Guida", "Esci"}
                Assert.Contains(Voce, Testo)
            Next
            Fai(Sub() Guida.Close())
        Next
    End Sub

    <Fact>
    Public Sub Esci_chiude_il_programma()
        Fai(Sub() Finestra.EsciToolStripMenuItem.PerformClick())
        ' Menu Esci must end the program thread, so Dispose then skips closing the form.
        Assert.True(Programma.Join(10000), "the program did not end")
    End Sub
End Class
