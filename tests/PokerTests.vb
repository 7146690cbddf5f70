''' <summary>
''' Tests the Poker program's window through its entry point and its Deal button. The first test
''' starts a timer that captures and closes the first open form, then runs the entry point, which
''' returns only once that window has closed. The second test builds a temporary folder of 52 GIFs,
''' each as wide as its card number. It makes that folder the current directory, clicks Deal twice,
''' and reads each card from its picture's width.
''' </summary>
Public Class PokerTests

    <Fact>
    Public Sub StartOpensPokerWindowAndReturnsWhenItCloses()
        Dim seen As Form = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   seen = Application.OpenForms(0)
                                   seen.Close()
                               End Sub
        timer.Start()
        ' Invoke blocks while the window is open, so the timer's Tick must close it.
        GetType(Poker.FrmPoker).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.IsType(Of Poker.FrmPoker)(seen)
        Assert.Equal("Poker", seen.Text)
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub

    <Fact>
    Public Sub DealShowsFiveDifferentCardsEachTime()
        ' Card n is drawn as a picture n pixels wide, so its width tells which card shows.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "CardGifs"))
        For n As Integer = 1 To 52
            Using picture As New Bitmap(n, 1)
                picture.Save(IO.Path.Combine(folder, "CardGifs", "CARDS" & n & ".gif"), Imaging.ImageFormat.Gif)
            End Using
        Next
        Dim startFolder As String = Environment.CurrentDirectory
        ' Relative paths such as CardGifs now resolve inside the temporary folder.
        Environment.CurrentDirectory = folder
        Try
            Using form As New Poker.FrmPoker
                form.Show()
                Dim pictures = Enumerable.Range(1, 5).Select(Function(i) CType(form.Controls("picCard" & i), PictureBox)).ToList()
                For deal As Integer = 1 To 2
                    ' Clearing first makes each deal's widths come from this click alone.
                    pictures.ForEach(Sub(p) p.Image = Nothing)
                    CType(form.Controls("btnDeal"), Button).PerformClick()
                    Dim cards = pictures.Select(Function(p) p.Image.Width).ToList()
                    Assert.Equal(5, cards.Distinct().Count())
                    Assert.All(cards, Sub(card) Assert.InRange(card, 1, 52))
                Next
            End Using
        Finally
            ' The original directory is restored before the temporary folder is deleted.
            Environment.CurrentDirectory = startFolder
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

End Class
