''' <summary>
''' Drives the cwar form as a player would, through the Play helpers. Each test shows a form, starts
''' Level1, clicks card picture boxes, and then checks the scores in ten1 and ten2, the round count
''' in cu, and the played cards in deme1 and deme2. A round finishes on the form's timers, so its
''' results are read only after WaitUntil has pumped messages. EndLevel skips to the last round by
''' writing the counters directly.
''' </summary>
Public Class GameTests

    <Fact>
    Public Sub Level1DealsBothHands()
        Dim form As New Global.cwar.cwar
        form.Show()
        ' The row of t1 is taken before dealing, so every dealt card is checked against the same
        ' height.
        Dim row As Integer = form.Controls("t1").Top
        Click(form.Controls("pl"))
        Click(form.Controls("le1"))
        For i As Integer = 1 To 9
            Assert.True(form.Controls("t" & i).Enabled)
            ' Mono scales the form by its font and rounds each control apart, so a pixel may differ.
            Assert.InRange(form.Controls("t" & i).Top, row - 1, row + 1)
            Assert.True(form.Controls("c" & i).Visible)
        Next
        Assert.Equal("0", form.Controls("ten1").Text)
        Assert.Equal("0", form.Controls("ten2").Text)
        Assert.Equal("0", form.Controls("cu").Text)
        form.Close()
    End Sub

    ''' <summary>
    ''' By the expected scores, index 1 beats 9 but loses to 2, and equal indices score for nobody.
    ''' </summary>
    <Theory>
    <InlineData(1, 9, "1", "0")>
    <InlineData(9, 1, "0", "1")>
    <InlineData(5, 5, "0", "0")>
    <InlineData(1, 2, "0", "1")>
    <InlineData(2, 1, "1", "0")>
    Public Sub RoundGoesToTheHigherCardAndTwoBeatsAce(ByVal player As Integer, ByVal cpu As Integer, ByVal playerScore As String, ByVal cpuScore As String)
        Dim form As Form = NewGame()
        Dim card As PictureBox = form.Controls("t" & player)
        Dim cpuCard As PictureBox = form.Controls("c" & cpu)
        Dim deme1 As PictureBox = form.Controls("deme1")
        Dim deme2 As PictureBox = form.Controls("deme2")
        For i As Integer = 1 To 9
            ' Tag 0 marks the other CPU cards as played, which leaves c(cpu) as the CPU's only
            ' possible reply.
            If i <> cpu Then form.Controls("c" & i).Tag = 0
        Next
        Click(card)
        Assert.Same(card.Image, deme1.Image)
        Assert.True(card.Top < 0)
        ' The hand stays disabled until the round resolves.
        Assert.False(form.Controls("t1").Enabled)
        WaitUntil(Function() deme2.Image IsNot Nothing)
        ' The CPU card is compared by BackgroundImage, while the player's card is compared by
        ' Image.
        Assert.Same(cpuCard.BackgroundImage, deme2.Image)
        ' When cu reaches 1 the round is resolved, so the scores are final and the hand is enabled
        ' again.
        WaitUntil(Function() form.Controls("cu").Text = "1")
        Assert.Equal(playerScore, form.Controls("ten1").Text)
        Assert.Equal(cpuScore, form.Controls("ten2").Text)
        Assert.True(form.Controls("t1").Enabled)
        form.Close()
    End Sub

    <Theory>
    <InlineData("5", "3", "pwin", "le2")>
    <InlineData("4", "4", "draw", "le1")>
    <InlineData("3", "5", "cwin", "le1")>
    Public Sub NinthRoundEndsTheGame(ByVal playerScore As String, ByVal cpuScore As String, ByVal shown As String, ByVal nextLevel As String)
        Dim form As Form = NewGame()
        ' Because the ninth round is a 5-against-5 tie, the given scores decide the ending.
        EndLevel(form, playerScore, cpuScore)
        Assert.True(form.Controls(shown).Visible)
        ' Only a win offers le2. A draw or a loss offers le1 again.
        Assert.True(form.Controls(nextLevel).Visible AndAlso form.Controls(nextLevel).Enabled)
        Assert.True(form.Controls("LinkLabel1").Visible)
        Assert.True(form.Controls("re").Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub WonLevelsOpenStrongerHandsAndLostOnesAreOfferedAgainUpToTheEnding()
        Dim form As Form = NewGame()
        EndLevel(form, "1", "0")
        Click(form.Controls("le2"))
        LoseAndPlayAgain(form, "le2")
        Assert.Equal(Color.MidnightBlue, form.BackColor)
        ' These checks come after the replay, so level 2's set-up must also hold on a second try.
        Assert.Equal(13, Val(form.Controls("c9").Tag))

        EndLevel(form, "1", "0")
        Click(form.Controls("le3"))
        LoseAndPlayAgain(form, "le3")
        Assert.Same(form.Controls("kari").BackgroundImage, form.BackgroundImage)
        Assert.Equal(12, Val(form.Controls("c8").Tag))
        Assert.Equal(13, Val(form.Controls("c9").Tag))

        ' Winning level 3 ends the game. cwin is reused for the closing text, and the play labels
        ' are hidden.
        EndLevel(form, "1", "0")
        Assert.True(form.Controls("ariga").Visible)
        Assert.True(form.Controls("cwin").Visible)
        Assert.Equal("プレイ押してくれて", form.Controls("cwin").Text)
        For Each hidden As String In {"ten1", "ten2", "deme1", "deme2", "pwin"}
            Assert.False(form.Controls(hidden).Visible, hidden)
        Next
        form.Close()
    End Sub

    ''' <summary>Loses the level being played; only its own label is offered again, and it is clicked.</summary>
    Private Sub LoseAndPlayAgain(ByVal form As Form, ByVal level As String)
        EndLevel(form, "0", "1")
        Assert.True(form.Controls("cwin").Visible)
        For Each label As String In {"le1", "le2", "le3"}
            ' The label must be usable only when it names the level just lost.
            Assert.Equal(label = level, form.Controls(label).Visible AndAlso form.Controls(label).Enabled)
        Next
        Click(form.Controls(level))
    End Sub

End Class
