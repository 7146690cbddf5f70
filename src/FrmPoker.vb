''' <summary>
''' Deals five random playing-card pictures. On load the form fills a 52-slot array with the numbers
''' 1 to 52 and records the image folder. Each deal click shuffles that array in place, then shows
''' its first five values as pictures. Load must run before any deal, since dealing relies on the
''' filled array and the folder path.
''' </summary>
Public Class FrmPoker

    'create variables
    Dim CardNumber(51) As Integer
    ''' <summary>
    ''' One generator is kept for the whole form and reused on every deal.
    ''' </summary>
    Dim RandomNumber As New Random
    Dim ProgramPath As String

    Private Sub btnDeal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeal.Click

        'shuffle the cards
        For intloop As Integer = 0 To CardNumber.GetUpperBound(0)
            ' Next(0, 52) returns 0 to 51, so any slot can be picked; swapping only rearranges
            ' values, so no card repeats.
            Dim CardSelect As Integer = RandomNumber.Next(0, 52)
            Dim TempNumber As Integer = CardNumber(intloop)
            CardNumber(intloop) = CardNumber(CardSelect)
            CardNumber(CardSelect) = TempNumber
        Next

        ' display the cards
        If picCard1.Image IsNot Nothing Then picCard1.Image.Dispose()
        ' For example, CardNumber(0) = 17 loads CARDS17.gif; the old image is disposed first so
        ' its memory and file are released.
        picCard1.Image = Image.FromFile(ProgramPath & "CARDS" & CardNumber(0) & ".gif")
        If picCard2.Image IsNot Nothing Then picCard2.Image.Dispose()
        picCard2.Image = Image.FromFile(ProgramPath & "CARDS" & CardNumber(1) & ".gif")
        If picCard3.Image IsNot Nothing Then picCard3.Image.Dispose()
        picCard3.Image = Image.FromFile(ProgramPath & "CARDS" & CardNumber(2) & ".gif")
        If picCard4.Image IsNot Nothing Then picCard4.Image.Dispose()
        picCard4.Image = Image.FromFile(ProgramPath & "CARDS" & CardNumber(3) & ".gif")
        If picCard5.Image IsNot Nothing Then picCard5.Image.Dispose()
        picCard5.Image = Image.FromFile(ProgramPath & "CARDS" & CardNumber(4) & ".gif")
    End Sub

    ''' <summary>
    ''' ProgramPath ends in a slash so Deal can append file names directly.
    ''' </summary>
    Private Sub FrmPoker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'path
        ProgramPath = System.IO.Directory.GetCurrentDirectory & "/CardGifs/"
        'populate card numbers
        For intloop As Integer = 0 To CardNumber.GetUpperBound(0)
            ' Index 0 holds 1 and index 51 holds 52, matching the card file numbers.
            CardNumber(intloop) = intloop + 1
        Next
    End Sub
End Class
