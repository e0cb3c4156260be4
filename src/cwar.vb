''' <summary>
''' Runs a nine-round card duel between the player's cards t1 to t9 and the computer's cards c1 to
''' c9, driven by a chain of timers that each disable themselves and switch on the next. A click on
''' a player card starts sen, sen12 and sen2; sen2 draws the computer card and starts sen3, sen3
''' reveals both cards and starts han, han scores the round and starts tened, and tened tallies
''' points, re-enables the player cards and calls en after round nine. Each card's Tag holds its
''' strength, and a Tag of 0 marks a computer card as already played. Sounds are played through MCI
''' string commands under fixed aliases, and later steps close aliases MySound01 to MySound05 so the
''' same alias can be opened again in a later round or game. The le1, le2 and le3 buttons shown by
''' en reset the board, optionally swapping in replacement computer cards, while re restarts the
''' program.
''' </summary>
Public Class cwar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The MCI command-string function from winmm. Every call here passes a zero-length return
    ''' buffer and ignores the integer result, so no reply text or error code is ever read, and play
    ''' goes on whether or not a sound opens.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias _
    "mciSendStringA" (ByVal lpstrCommand As String, _
    ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, _
    ByVal hwndCallback As Integer) As Integer

    ''' <summary>
    ''' Plays player card t1. Setting Top to minus its Height puts it above the form's top edge, out
    ''' of view, and its Image and Tag are copied to deme1 so han_Tick can later compare deme1.Tag
    ''' against the computer's value.
    ''' </summary>
    Private Sub t1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1.Click
        t1.Top = 0 - t1.Height
        deme1.Image = t1.Image
        deme1.Tag = t1.Tag
        Label1.Text = t1.Tag

        Dim FileName As String
        Dim A As String
        Dim B As String
        Dim i As Integer

        ' mask1 stays shown until sen3_Tick hides it together with mask2, so both played cards
        ' appear at the same moment.
        mask1.Visible = True

        ' Disabling all nine player cards blocks a second pick in the same round; tened_Tick
        ' enables them again once the round is scored.
        For i = 1 To 9
            Me.Controls("t" & i).Enabled = False
        Next

        '効果音を鳴らす
        FileName = Application.StartupPath & "\pte.mp3"
        ' Chr(&H22) wraps the path in double quotes so MCI treats a StartupPath containing spaces
        ' as one file name. The alias MySound01 must be closed, which sen12_Tick does, before this
        ' open can succeed again next round.
        A = "open " & _
        Chr(&H22) & FileName & Chr(&H22) & _
        " alias MySound01"
        B = ""
        mciSendString(A, B, 0, 0)
        B = "play MySound01"
        A = ""
        mciSendString(B, A, 0, 0)

        ' These three timers start together: sen flickers the computer cards, sen12 ends that
        ' flicker and the sound, and sen2 draws the computer's card. Which fires first depends on
        ' their Interval settings.
        sen.Enabled = True
        sen12.Enabled = True
        sen2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as t1_Click, playing card t2.
    ''' </summary>
    Private Sub t2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t2.Click
        t2.Top = 0 - t2.Height
        deme1.Image = t2.Image
        deme1.Tag = t2.Tag
        Label1.Text = t2.Tag

        Dim FileName As String
        Dim A As String
        Dim B As String
        Dim i As Integer

        mask1.Visible = True

        For i = 1 To 9
            Me.Controls("t" & i).Enabled = False
        Next

        '効果音を鳴らす
        FileName = Application.StartupPath & "\pte.mp3"
        A = "open " & _
        Chr(&H22) & FileName & Chr(&H22) & _
        " alias MySound01"
        B = ""
        mciSendString(A, B, 0, 0)
        B = "play MySound01"
        A = ""
        mciSendString(B, A, 0, 0)

        sen.Enabled = True
        sen12.Enabled = True
        sen2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as t1_Click, playing card t3.
    ''' </summary>
    Private Sub t3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t3.Click
        t3.Top = 0 - t3.Height
        deme1.Image = t3.Image
        deme1.Tag = t3.Tag
        Label1.Text = t3.Tag

        Dim FileName As String
        Dim A As String
        Dim B As String
        Dim i As Integer

        mask1.Visible = True

        For i = 1 To 9
            Me.Controls("t" & i).Enabled = False
        Next

        '効果音を鳴らす
        FileName = Application.StartupPath & "\pte.mp3"
        A = "open " & _
        Chr(&H22) & FileName & Chr(&H22) & _
        " alias MySound01"
        B = ""
        mciSendString(A, B, 0, 0)
        B = "play MySound01"
        A = ""
        mciSendString(B, A, 0, 0)

        sen.Enabled = True
        sen12.Enabled = True
        sen2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as t1_Click, playing card t4.
    ''' </summary>
    Private Sub t4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t4.Click
        t4.Top = 0 - t4.Height
        deme1.Image = t4.Image
        deme1.Tag = t4.Tag
        Label1.Text = t4.Tag

        Dim FileName As String
        Dim A As String
        Dim B As String
        Dim i As Integer

        mask1.Visible = True

        For i = 1 To 9
            Me.Controls("t" & i).Enabled = False
        Next

        '効果音を鳴らす
        FileName = Application.StartupPath & "\pte.mp3"
        A = "open " & _
        Chr(&H22) & FileName & Chr(&H22) & _
        " alias MySound01"
        B = ""
        mciSendString(A, B, 0, 0)
        B = "play MySound01"
        A = ""
        mciSendString(B, A, 0, 0)

        sen.Enabled = True
        sen12.Enabled = True
        sen2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as t1_Click, playing card t5.
    ''' </summary>
    Private Sub t5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t5.Click
        t5.Top = 0 - t5.Height
        deme1.Image = t5.Image
        deme1.Tag = t5.Tag
        Label1.Text = t5.Tag

        Dim FileName As String
        Dim A As String
        Dim B As String
        Dim i As Integer

        mask1.Visible = True

        For i = 1 To 9
            Me.Controls("t" & i).Enabled = False
        Next

        '効果音を鳴らす
        FileName = Application.StartupPath & "\pte.mp3"
        A = "open " & _
        Chr(&H22) & FileName & Chr(&H22) & _
        " alias MySound01"
        B = ""
        mciSendString(A, B, 0, 0)
        B = "play MySound01"
        A = ""
        mciSendString(B, A, 0, 0)

        sen.Enabled = True
        sen12.Enabled = True
        sen2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as t1_Click, playing card t6.
    ''' </summary>
    Private Sub t6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t6.Click
        t6.Top = 0 - t6.Height
        deme1.Image = t6.Image
        deme1.Tag = t6.Tag
        Label1.Text = t6.Tag

        Dim FileName As String
        Dim A As String
        Dim B As String
        Dim i As Integer

        mask1.Visible = True

        For i = 1 To 9
            Me.Controls("t" & i).Enabled = False
        Next

        '効果音を鳴らす
        FileName = Application.StartupPath & "\pte.mp3"
        A = "open " & _
        Chr(&H22) & FileName & Chr(&H22) & _
        " alias MySound01"
        B = ""
        mciSendString(A, B, 0, 0)
        B = "play MySound01"
        A = ""
        mciSendString(B, A, 0, 0)

        sen.Enabled = True
        sen12.Enabled = True
        sen2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as t1_Click, playing card t7.
    ''' </summary>
    Private Sub t7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t7.Click
        t7.Top = 0 - t7.Height
        deme1.Image = t7.Image
        deme1.Tag = t7.Tag
        Label1.Text = t7.Tag

        Dim FileName As String
        Dim A As String
        Dim B As String
        Dim i As Integer

        mask1.Visible = True

        For i = 1 To 9
            Me.Controls("t" & i).Enabled = False
        Next


        '効果音を鳴らす
        FileName = Application.StartupPath & "\pte.mp3"
        A = "open " & _
        Chr(&H22) & FileName & Chr(&H22) & _
        " alias MySound01"
        B = ""
        mciSendString(A, B, 0, 0)
        B = "play MySound01"
        A = ""
        mciSendString(B, A, 0, 0)

        sen.Enabled = True
        sen12.Enabled = True
        sen2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as t1_Click, playing card t8.
    ''' </summary>
    Private Sub t8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t8.Click
        t8.Top = 0 - t8.Height
        deme1.Image = t8.Image
        deme1.Tag = t8.Tag
        Label1.Text = t8.Tag

        Dim FileName As String
        Dim A As String
        Dim B As String
        Dim i As Integer

        mask1.Visible = True

        For i = 1 To 9
            Me.Controls("t" & i).Enabled = False
        Next


        '効果音を鳴らす
        FileName = Application.StartupPath & "\pte.mp3"
        A = "open " & _
        Chr(&H22) & FileName & Chr(&H22) & _
        " alias MySound01"
        B = ""
        mciSendString(A, B, 0, 0)
        B = "play MySound01"
        A = ""
        mciSendString(B, A, 0, 0)


        sen.Enabled = True
        sen12.Enabled = True
        sen2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as t1_Click, playing card t9.
    ''' </summary>
    Private Sub t9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t9.Click
        t9.Top = 0 - t9.Height
        deme1.Image = t9.Image
        deme1.Tag = t9.Tag
        Label1.Text = t9.Tag

        Dim FileName As String
        Dim A As String
        Dim B As String
        Dim i As Integer

        mask1.Visible = True

        For i = 1 To 9
            Me.Controls("t" & i).Enabled = False
        Next

        '効果音を鳴らす
        FileName = Application.StartupPath & "\pte.mp3"
        A = "open " & _
        Chr(&H22) & FileName & Chr(&H22) & _
        " alias MySound01"
        B = ""
        mciSendString(A, B, 0, 0)
        B = "play MySound01"
        A = ""
        mciSendString(B, A, 0, 0)


        sen.Enabled = True
        sen12.Enabled = True
        sen2.Enabled = True
    End Sub

    ''' <summary>
    ''' Each tick shows all nine computer cards and then hides one at random, which makes them
    ''' flicker while sen runs. Cards already played sit above the form's top edge, so making them
    ''' Visible does not bring them back into view.
    ''' </summary>
    Private Sub sen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sen.Tick
        Dim i As Integer

        For i = 1 To 9
            Me.Controls("c" & i).Visible = True
        Next

        Randomize() 'ランダムな数を作る
        ' Int(Rnd() * 9) + 1 maps Rnd's range of 0 up to but not including 1 onto 1 to 9; for
        ' example, Rnd = 0.95 gives Int(8.55) + 1 = 9.
        i = Int(Rnd() * 9) + 1

        Me.Controls("c" & i).Visible = False
    End Sub

    ''' <summary>
    ''' Ends the shuffle phase in a single tick. It stops and closes MySound01 so the next card
    ''' click can reopen that alias, turns sen off, leaves every computer card visible, and then
    ''' disables itself.
    ''' </summary>
    Private Sub sen12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sen12.Tick
        Dim A As String
        Dim B As String
        Dim i As Integer

        '効果音を１つ止める
        B = "stop MySound01"
        A = ""
        mciSendString(B, A, 0, 0)
        A = "close MySound01"
        B = ""
        mciSendString(A, B, 0, 0)

        sen.Enabled = False

        For i = 1 To 9
            Me.Controls("c" & i).Visible = True
        Next

        sen12.Enabled = False
    End Sub

    ''' <summary>
    ''' Draws the computer's card for this round. It runs only once per round because it disables
    ''' itself and hands control to sen3.
    ''' </summary>
    Private Sub sen2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sen2.Tick
        Dim i As Integer
        Randomize()
        i = Int(Rnd() * 9) + 1
        ' Redraws until it lands on a card whose Tag is not 0. Played cards get Tag 0 below, so
        ' after k rounds only 9 - k cards remain to be chosen.
        Do While Me.Controls("c" & i).Tag = 0
            Randomize()
            i = Int(Rnd() * 9) + 1
        Loop

        ' The computer card's picture is taken from BackgroundImage, not Image.
        deme2.Image = Me.Controls("c" & i).BackgroundImage
        ' c1 always counts as 14 here, whatever its Tag holds. Every other card uses Val of its
        ' Tag, so a Tag of "7" gives 7.
        If i = 1 Then
            deme2.Tag = 14
            Label2.Text = 14
        Else
            deme2.Tag = Val(Me.Controls("c" & i).Tag)
            Label2.Text = Val(Me.Controls("c" & i).Tag)
        End If

        ' The 2 card beats the 14. If the computer draws c2 against a player 14, the computer's
        ' value becomes 15; if it draws c1 against a player 2, the player's value becomes 15.
        ' Example: the player plays 14 and the computer draws c2 with Tag 2, so deme2 becomes 15
        ' and han_Tick scores 15 > 14 for the computer.
        If i = 2 And deme1.Tag = 14 Then
            deme2.Tag = 15
            Label2.Text = 15
        ElseIf i = 1 And deme1.Tag = 2 Then
            deme1.Tag = 15
            Label1.Text = 15
        End If

        ' Moving the card above the top edge and setting its Tag to 0 removes it for the rest of
        ' the game. le1_Click to le3_Click restore the Tags and positions.
        Me.Controls("c" & i).Top = 0 - Me.Controls("c" & i).Height
        Me.Controls("c" & i).Tag = 0

        ' mask2 hides the computer card until sen3 fires, mirroring mask1 on the player side.
        mask2.Visible = True

        sen2.Enabled = False
        sen3.Enabled = True
    End Sub

    ''' <summary>
    ''' Reveals both played cards at once and starts han to score the round.
    ''' </summary>
    Private Sub sen3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sen3.Tick
        mask1.Visible = False
        mask2.Visible = False
        sen3.Enabled = False
        han.Enabled = True
    End Sub

    ''' <summary>
    ''' Compares the numbers in deme1.Tag and deme2.Tag, including any 15 set by sen2_Tick. The
    ''' winner's blink timer is started, and tened_Tick later checks which blink timer is running to
    ''' award the point, so that timer also records the round result. A tie starts no blink timer,
    ''' so nobody scores.
    ''' </summary>
    Private Sub han_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles han.Tick



        If Val(deme1.Tag) > Val(deme2.Tag) Then
            tenmetu1.Enabled = True

            '効果音を鳴らす
            Dim FileName As String = Application.StartupPath & "\pwinb.mp3"
            Dim A As String = "open " & _
            Chr(&H22) & FileName & Chr(&H22) & _
            " alias MySound02"
            Dim B As String = ""
            mciSendString(A, B, 0, 0)
            B = "play MySound02"
            A = ""
            mciSendString(B, A, 0, 0)

        ElseIf Val(deme1.Tag) = Val(deme2.Tag) Then
            tened.Enabled = True

        Else
            tenmetu2.Enabled = True

            '効果音を鳴らす
            Dim FileName As String = Application.StartupPath & "\cwinb.mp3"
            Dim A As String = "open " & _
            Chr(&H22) & FileName & Chr(&H22) & _
            " alias MySound03"
            Dim B As String = ""
            mciSendString(A, B, 0, 0)
            B = "play MySound03"
            A = ""
            mciSendString(B, A, 0, 0)


        End If

        ' tened is enabled on every branch, so each round closes after one tened interval whoever
        ' won.
        han.Enabled = False
        tened.Enabled = True
    End Sub

    ''' <summary>
    ''' Toggles deme1 on each tick to blink the player's winning card. tened_Tick stops this and
    ''' forces deme1 visible again.
    ''' </summary>
    Private Sub tenmetu1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tenmetu1.Tick
        If deme1.Visible = True Then
            deme1.Visible = False
        Else
            deme1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Blinks the computer's winning card deme2 in the same way.
    ''' </summary>
    Private Sub tenmetu2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tenmetu2.Tick
        If deme2.Visible = True Then
            deme2.Visible = False
        Else
            deme2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Closes out a round: awards the point, clears the display slots, frees the round's sound
    ''' aliases, unlocks the player cards and advances the round count.
    ''' </summary>
    Private Sub tened_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tened.Tick
        Dim i As Integer

        ' A running blink timer identifies the round's winner. ten1.Text + 1 relies on VB
        ' converting the label text to a number, so "3" becomes 4.
        If tenmetu1.Enabled = True Then
            tenmetu1.Enabled = False
            ten1.Text = ten1.Text + 1
        End If

        If tenmetu2.Enabled = True Then
            tenmetu2.Enabled = False
            ten2.Text = ten2.Text + 1
        End If


        deme1.Visible = True
        deme2.Visible = True
        ' Both display slots go back to the n1 picture, ready for the next round.
        deme1.Image = n1.Image
        deme2.Image = n1.Image

        '効果音を１つ止める
        Dim A As String = "stop MySound02"
        Dim B As String = ""
        mciSendString(A, B, 0, 0)

        B = "close MySound02"
        A = ""
        mciSendString(B, A, 0, 0)


        '効果音を１つ止める
        A = "stop MySound03"
        B = ""
        mciSendString(A, B, 0, 0)

        B = "close MySound03"
        A = ""
        mciSendString(B, A, 0, 0)


        tened.Enabled = False

        ' Re-enables every player card. Cards already played stay above the top edge, so only
        ' unplayed cards remain on view to click.
        For i = 1 To 9
            Me.Controls("t" & i).Enabled = True
        Next

        ' cu counts finished rounds. After the ninth round each side has played all nine cards,
        ' and en decides the game; the comparison with 9 converts the label text to a number.
        cu.Text = cu.Text + 1

        If cu.Text = 9 Then
            en()
        End If

    End Sub

    ''' <summary>
    ''' Ends the game by comparing the total points in ten1 and ten2. Every branch finishes by
    ''' showing LinkLabel1 and re.
    ''' </summary>
    Private Sub en()
        If Val(ten1.Text) > Val(ten2.Text) Then
            pwin.Visible = True
            Dim FileName As String = Application.StartupPath & "\pwinlb.mp3"
            Dim A As String = "open " & _
                        Chr(&H22) & FileName & Chr(&H22) & _
                        " alias MySound05"
            Dim B As String = ""
            mciSendString(A, B, 0, 0)
            B = "play MySound05"
            A = ""
            mciSendString(B, A, 0, 0)


            ' On a player win, an le button that is already visible is enabled, with le2 checked
            ' before le3. Only when neither le2 nor le3 is visible does the final ending below
            ' run.
            If le2.Visible = True Then
                le2.Enabled = True
            ElseIf le3.Visible = True Then
                le3.Enabled = True
            Else
                ' Final ending: the win music is stopped and closed, and the score and card
                ' displays are hidden. cwin is reused as a message placed level with deme2, just
                ' to the right of le1, and two closing tracks start under MySound06 and MySound07.
                B = "stop MySound05"
                A = ""
                mciSendString(B, A, 0, 0)
                B = "close MySound05"
                A = ""
                mciSendString(B, A, 0, 0)

                ariga.Visible = True

                cwin.Text = "プレイ押してくれて"
                cwin.Top = deme2.Top
                cwin.Left = le1.Left + le1.Width
                cwin.Visible = True
                ten1.Visible = False
                ten2.Visible = False
                deme1.Visible = False
                deme2.Visible = False
                pwin.Visible = False

                '効果音を鳴らす
                FileName = Application.StartupPath & "\endmu.mp3"
                A = "open " & _
                            Chr(&H22) & FileName & Chr(&H22) & _
                            " alias MySound06"
                B = ""
                mciSendString(A, B, 0, 0)
                B = "play MySound06"
                A = ""
                mciSendString(B, A, 0, 0)


                FileName = Application.StartupPath & "\jalritra.mp3"
                A = "open " & _
                           Chr(&H22) & FileName & Chr(&H22) & _
                           " alias MySound07"
                B = ""
                mciSendString(A, B, 0, 0)
                B = "play MySound07"
                A = ""
                mciSendString(B, A, 0, 0)

            End If

        ElseIf Val(ten1.Text) = Val(ten2.Text) Then
            ' A draw and a loss share the same sound under MySound04, which the le handlers stop
            ' and close when the next game starts.
            draw.Visible = True

            '効果音を鳴らす
            Dim FileName As String = Application.StartupPath & "\lose.mp3"
            Dim A As String = "open " & _
            Chr(&H22) & FileName & Chr(&H22) & _
            " alias MySound04"
            Dim B As String = ""
            mciSendString(A, B, 0, 0)
            B = "play MySound04"
            A = ""
            mciSendString(B, A, 0, 0)

            ' Unlock rule: the first hidden button in the order le3, le2, le1 is shown and
            ' enabled. If all three are already visible, nothing changes.
            If le3.Visible = False Then
                le3.Visible = True
                le3.Enabled = True
            ElseIf le2.Visible = False Then
                le2.Visible = True
                le2.Enabled = True

            ElseIf le1.Visible = False Then
                le1.Visible = True
                le1.Enabled = True
            End If

        Else
            ' A loss shows cwin, then follows the same sound and unlock steps as a draw.
            cwin.Visible = True

            '効果音を鳴らす
            Dim FileName As String = Application.StartupPath & "\lose.mp3"
            Dim A As String = "open " & _
            Chr(&H22) & FileName & Chr(&H22) & _
            " alias MySound04"
            Dim B As String = ""
            mciSendString(A, B, 0, 0)
            B = "play MySound04"
            A = ""
            mciSendString(B, A, 0, 0)


            If le3.Visible = False Then
                le3.Visible = True
                le3.Enabled = True
            ElseIf le2.Visible = False Then
                le2.Visible = True
                le2.Enabled = True

            ElseIf le1.Visible = False Then
                le1.Visible = True
                le1.Enabled = True
            End If


        End If

        LinkLabel1.Visible = True
        re.Visible = True
    End Sub

    ''' <summary>
    ''' Starts a new game with the base computer set. It stops and closes MySound04 and MySound05
    ''' from en, puts every card back in place, zeroes the scores and round count, and restores the
    ''' Tags so sen2_Tick can draw every computer card again.
    ''' </summary>
    Private Sub le1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles le1.Click
        Dim i As Integer

        LinkLabel1.Visible = False
        re.Visible = False

        '効果音を１つ止める
        Dim A As String = "stop MySound04"
        Dim B As String = ""
        mciSendString(A, B, 0, 0)

        B = "close MySound04"
        A = ""
        mciSendString(B, A, 0, 0)

        '効果音を１つ止める
        A = "stop MySound05"
        B = ""
        mciSendString(A, B, 0, 0)

        B = "close MySound05"
        A = ""
        mciSendString(B, A, 0, 0)


        ' Player cards come back only by position: their Top was set above the form when played,
        ' and this places them directly under pwin.
        For i = 1 To 9
            Me.Controls("t" & i).Enabled = True
            Me.Controls("t" & i).Top = pwin.Top + pwin.Height
        Next

        For i = 1 To 9
            Me.Controls("c" & i).Visible = True
            ' Each computer card is placed so its top is one c1 height above cwin's top.
            Me.Controls("c" & i).Top = cwin.Top - c1.Height
        Next

        ten1.Text = 0
        ten2.Text = 0
        cu.Text = 0

        pwin.Visible = False
        draw.Visible = False
        cwin.Visible = False


        ' c1 carries 14 and c2 to c9 carry 2 to 9. These values must agree with sen2_Tick's
        ' special cases for 14 and 2.
        c1.Tag = 14
        c2.Tag = 2
        c3.Tag = 3
        c4.Tag = 4
        c5.Tag = 5
        c6.Tag = 6
        c7.Tag = 7
        c8.Tag = 8
        c9.Tag = 9


        ' The clicked button hides itself, so en's unlock rule can show it again after a later
        ' draw or loss.
        le1.Visible = False
    End Sub

    ''' <summary>
    ''' Same reset as le1_Click, plus a MidnightBlue background. c9 is replaced with c10's image,
    ''' background image and Tag, so c9's value comes from c10 instead of being reset to 9.
    ''' </summary>
    Private Sub le2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles le2.Click
        Dim i As Integer

        LinkLabel1.Visible = False
        re.Visible = False

        Me.BackColor = Color.MidnightBlue

        '効果音を１つ止める
        Dim A As String = "stop MySound04"
        Dim B As String = ""
        mciSendString(A, B, 0, 0)

        B = "close MySound04"
        A = ""
        mciSendString(B, A, 0, 0)

        '効果音を１つ止める
        A = "stop MySound05"
        B = ""
        mciSendString(A, B, 0, 0)

        B = "close MySound05"
        A = ""
        mciSendString(B, A, 0, 0)

        For i = 1 To 9
            Me.Controls("t" & i).Enabled = True
            Me.Controls("t" & i).Top = pwin.Top + pwin.Height
        Next

        For i = 1 To 9
            Me.Controls("c" & i).Visible = True
            Me.Controls("c" & i).Top = cwin.Top - c1.Height
        Next

        ten1.Text = 0
        ten2.Text = 0
        cu.Text = 0

        pwin.Visible = False
        draw.Visible = False
        cwin.Visible = False

        c9.Image = c10.Image
        c9.BackgroundImage = c10.BackgroundImage
        c9.Tag = c10.Tag

        c1.Tag = 14
        c2.Tag = 2
        c3.Tag = 3
        c4.Tag = 4
        c5.Tag = 5
        c6.Tag = 6
        c7.Tag = 7
        c8.Tag = 8
        le2.Visible = False
    End Sub

    ''' <summary>
    ''' Same reset as le2_Click, with the form background taken from kari. c8 is also replaced by
    ''' c11, so c8 and c9 take their Tags from c11 and c10 and are left out of the Tag reset below.
    ''' </summary>
    Private Sub le3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles le3.Click
        Dim i As Integer

        LinkLabel1.Visible = False
        re.Visible = False

        Me.BackgroundImage = kari.BackgroundImage

        '効果音を１つ止める
        Dim A As String = "stop MySound04"
        Dim B As String = ""
        mciSendString(A, B, 0, 0)

        B = "close MySound04"
        A = ""
        mciSendString(B, A, 0, 0)

        '効果音を１つ止める
        A = "stop MySound05"
        B = ""
        mciSendString(A, B, 0, 0)

        B = "close MySound05"
        A = ""
        mciSendString(B, A, 0, 0)

        For i = 1 To 9
            Me.Controls("t" & i).Enabled = True
            Me.Controls("t" & i).Top = pwin.Top + pwin.Height
        Next

        For i = 1 To 9
            Me.Controls("c" & i).Visible = True
            Me.Controls("c" & i).Top = cwin.Top - c1.Height
        Next

        ten1.Text = 0
        ten2.Text = 0
        cu.Text = 0

        pwin.Visible = False
        draw.Visible = False
        cwin.Visible = False

        c9.Image = c10.Image
        c9.BackgroundImage = c10.BackgroundImage
        c9.Tag = c10.Tag

        c8.Image = c11.Image
        c8.BackgroundImage = c11.BackgroundImage
        c8.Tag = c11.Tag

        c1.Tag = 14
        c2.Tag = 2
        c3.Tag = 3
        c4.Tag = 4
        c5.Tag = 5
        c6.Tag = 6
        c7.Tag = 7

        le3.Visible = False
    End Sub


    ''' <summary>
    ''' Marks the link as visited and opens the web page in the default handler through
    ''' Process.Start.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://homepage.example/")
    End Sub

    ''' <summary>
    ''' Restarts the game by closing this form and starting cwar.exe from the startup folder again.
    ''' The handler keeps running after Close returns, so the new process is still launched.
    ''' </summary>
    Private Sub re_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles re.Click
        Close()
        System.Diagnostics.Process.Start(Application.StartupPath & "\cwar.exe")
    End Sub

    ''' <summary>
    ''' Hides setu and the pl button itself.
    ''' </summary>
    Private Sub pl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pl.Click
        setu.Visible = False   'プレイ押したら非表示
        pl.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the text file from the startup folder with its default program.
    ''' </summary>
    Private Sub yonde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yonde.Click
        System.Diagnostics.Process.Start(Application.StartupPath & "\読んでね.txt")
    End Sub

End Class
