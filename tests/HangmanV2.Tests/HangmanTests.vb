''' <summary>
''' Drives the game form from xUnit facts by finding its picture boxes by name, raising their
''' protected OnClick through reflection, and reading its private word list, chosen index and used
''' counter the same way. A ten-millisecond timer closes every form other than the game as soon as
''' it appears and counts each one in messages, so facts check end-of-round dialogs by that count.
''' The helpers build on one another: Word reads the chosen entry, Misses picks letters absent from
''' it, and LoseTheRound presses them. Facts call OpenGame before any helper that reads game, and
''' Dispose then stops the timer and closes the form.
''' </summary>
Public Class HangmanTests
    Implements IDisposable

    ' The game's MsgBox boxes are modal: this timer closes every open form but the game and counts it.
    Private WithEvents closer As New Timer With {.Interval = 10, .Enabled = True}
    ''' <summary>
    ''' Count of dialogs closed so far; facts expect zero while a round runs and one more each time
    ''' a round ends.
    ''' </summary>
    Private messages As Integer
    Private game As Hangman

    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        ' ToList copies the forms before any is closed, because closing a form changes
        ' Application.OpenForms while it would still be enumerated.
        For Each message In Application.OpenForms.OfType(Of Form).Where(Function(f) Not TypeOf f Is Hangman).ToList()
            message.Close()
            messages += 1
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        ' The entry-point fact sets game to Nothing once the form is disposed, so this close only
        ' runs for forms opened through OpenGame.
        If game IsNot Nothing Then game.Close()
    End Sub

    Private Sub OpenGame()
        game = Global.HangmanV2.My.Forms.Hangman
        game.Show()
    End Sub

    Private Function Box(name As String) As PictureBox
        Return CType(game.Controls(name), PictureBox)
    End Function

    Private Sub Press(name As String)
        ' OnClick raises the box's Click event directly, so the form does not need focus or a real
        ' mouse.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box(name), {EventArgs.Empty})
    End Sub

    Private Function Field(name As String) As Object
        Return GetType(Hangman).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(game)
    End Function

    Private Function Word() As String
        ' Field returns Object, so indexing the list with the index is resolved late at run time.
        Return Field("wordbank")(Field("wordnumber"))
    End Function

    Private Function LettersShown() As Integer
        ' ChrW(65 + i) yields the names UTPictureBoxA through UTPictureBoxZ for i from 0 to 25.
        Return Enumerable.Range(0, 26).Count(Function(i) Box("UTPictureBox" & ChrW(65 + i)).Visible)
    End Function

    Private Function Stage() As Integer
        ' Single fails unless exactly one of gallows boxes 1 to 8 is visible; box 1 gives stage 0
        ' and box 8 gives stage 7.
        Return Enumerable.Range(0, 8).Single(Function(i) Box("UTpicturebox" & (i + 1)).Visible)
    End Function

    Private Function Misses() As IEnumerable(Of Char)
        ' Seven misses are what SevenMissesLoseTheRound expects to end a round.
        Return "ABCDEFGHIJKLMNOPQRSTUVWXYZ".Where(Function(c) Not Word().Contains(c)).Take(7).ToList()
    End Function

    Private Sub LoseTheRound()
        For Each letter In Misses()
            Press("UTPictureBox" & letter)
        Next
    End Sub

    Private Sub AssertRoundOver()
        Assert.Equal(0, LettersShown())
        Assert.True(Box("UTPictureboxStart").Visible)
    End Sub

    <Fact>
    Public Sub StartsThroughMainAndEndsWhenTheFormCloses()
        ' Starting letters at -1 makes the assertion fail if the tick never reached the form.
        Dim startShown As Boolean, letters As Integer = -1
        ' The timer must exist before Invoke, because Main blocks in its message loop until the
        ' form closes, and the tick runs inside that loop.
        Dim check As New Timer With {.Interval = 50, .Enabled = True}
        AddHandler check.Tick, Sub()
                                   game = Application.OpenForms.OfType(Of Hangman).SingleOrDefault()
                                   If game Is Nothing Then Return
                                   check.Dispose()
                                   startShown = Box("UTPictureboxStart").Visible
                                   letters = LettersShown()
                                   game.Close()
                               End Sub
        GetType(Hangman).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.True(startShown)
        Assert.Equal(0, letters)
        Assert.True(game.IsDisposed)
        game = Nothing
    End Sub

    <Fact>
    Public Sub StartBeginsARound()
        OpenGame()
        Press("UTPictureboxStart")
        Assert.False(Box("UTPictureboxStart").Visible)
        Assert.Equal(26, LettersShown())
        Assert.Equal(Word().Length, Enumerable.Range(1, 30).Count(Function(i) Box("UTLetter" & i).Visible))
        Assert.Equal(0, Stage())
        Assert.Equal(0, messages)
    End Sub

    <Fact>
    Public Sub AHitFillsEveryPlaceOfTheLetterAndAMissMovesTheGallows()
        OpenGame()
        Press("UTPictureboxStart")
        ' Redraws until a letter repeats; for example, "SEE" has three letters but two distinct
        ' ones, so it ends the loop.
        Do While Word().Replace(" ", "").Distinct().Count() = Word().Replace(" ", "").Length
            LoseTheRound()
            Press("UTPictureboxStart")
        Loop
        Dim hit = Word().First(Function(c) c <> " "c AndAlso Word().Count(Function(d) d = c) > 1)
        Press("UTPictureBox" & hit)
        Assert.False(Box("UTPictureBox" & hit).Visible)
        Assert.Equal(0, Stage())
        ' The top-left pixel of the A image marks a shown letter; a hidden letter box has no image
        ' or a different colour there.
        Dim letterColour = Global.HangmanV2.My.Resources.A.GetPixel(0, 0)
        For i = 1 To Word().Length
            Dim shown = CType(Box("UTLetter" & i).Image, Bitmap)
            Assert.Equal(Word()(i - 1) = hit, shown IsNot Nothing AndAlso shown.GetPixel(0, 0) = letterColour)
        Next
        Press("UTPictureBox" & Misses().First())
        Assert.Equal(1, Stage())
    End Sub

    <Fact>
    Public Sub GuessingEveryLetterWinsWithOrWithoutASpace()
        OpenGame()
        Dim wonWithSpace, wonWithout As Boolean
        ' Keeps playing rounds until one word with a space and one without have both been won.
        Do Until wonWithSpace And wonWithout
            Press("UTPictureboxStart")
            Dim spaced = Word().Contains(" ")
            For Each letter In Word().Replace(" ", "").Distinct()
                Assert.Equal(0, messages)
                Press("UTPictureBox" & letter)
            Next
            Assert.Equal(1, messages)
            AssertRoundOver()
            messages = 0
            wonWithSpace = wonWithSpace Or spaced
            wonWithout = wonWithout Or Not spaced
        Loop
    End Sub

    <Fact>
    Public Sub SevenMissesLoseTheRound()
        OpenGame()
        Press("UTPictureboxStart")
        For Each letter In Misses()
            Assert.Equal(0, messages)
            Press("UTPictureBox" & letter)
        Next
        Assert.Equal(1, messages)
        Assert.Equal(7, Stage())
        AssertRoundOver()
    End Sub

    <Fact>
    Public Sub EachWordIsDrawnOnceAPassThenTheListIsReshuffled()
        OpenGame()
        Dim drawn As New HashSet(Of Integer)
        For round = 1 To 66
            Press("UTPictureboxStart")
            ' HashSet.Add returns False on a repeat, so each of the 66 rounds must draw a new
            ' index.
            Assert.True(drawn.Add(Field("wordnumber")))
            LoseTheRound()
        Next
        Assert.Equal(66, messages)
        ' With all 66 words used, Start adds one more dialog and begins a new pass with
        ' usedcounter back at 1.
        Press("UTPictureboxStart")
        Assert.Equal(67, messages)
        Assert.InRange(CInt(Field("wordnumber")), 1, 66)
        Assert.Equal(1, Field("usedcounter"))
    End Sub

    <Fact>
    Public Sub EveryWordFitsTheBoxesAndLetterImages()
        OpenGame()
        Dim bank As String() = Field("wordbank")
        For i = 1 To 66
            ' Letters A to Z and spaces only, one to thirty characters, matching the thirty
            ' UTLetter boxes and the A to Z images.
            Assert.Matches("^[A-Z ]{1,30}$", bank(i))
        Next
    End Sub

    <Fact>
    Public Sub CustomFontBuildsTheRequestedFontFromTheEmbeddedOne()
        Dim font = CustomFont.GetInstance(14, FontStyle.Bold)
        Assert.Equal(14, font.Size)
        Assert.Equal(FontStyle.Bold, font.Style)
        Assert.Equal("DejaVu Sans Mono", font.FontFamily.Name)
    End Sub
End Class
