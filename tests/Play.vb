Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the cwar form as a player would: real Click events, timers run by pumping messages.</summary>
Public Module Play

    ''' <summary>Raises the control's Click event, as a mouse click does; only a shown, enabled control takes one.</summary>
    Public Sub Click(ByVal control As Control)
        Assert.True(control.Visible AndAlso control.Enabled, control.Name & " cannot be clicked")
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    Public Sub WaitUntil(ByVal condition As Func(Of Boolean))
        Dim limit As Date = Now.AddSeconds(15)
        Do Until condition()
            Assert.True(Now < limit, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>A shown form after Play and Level1.</summary>
    Public Function NewGame() As Global.cwar.cwar
        Dim form As New Global.cwar.cwar
        form.Show()
        Click(form.Controls("pl"))
        Click(form.Controls("le1"))
        Return form
    End Function

    ''' <summary>Plays the player's card t(player) against the CPU's c(cpu), the CPU's other cards marked played.</summary>
    Public Sub PlayRound(ByVal form As Form, ByVal player As Integer, ByVal cpu As Integer)
        Dim round As String = form.Controls("cu").Text
        For i As Integer = 1 To 9
            If i <> cpu Then form.Controls("c" & i).Tag = 0
        Next
        Click(form.Controls("t" & player))
        WaitUntil(Function() form.Controls("cu").Text <> round)
    End Sub

    ''' <summary>Ends the level being played: eight rounds counted with these scores, then a tie.</summary>
    Public Sub EndLevel(ByVal form As Form, ByVal playerScore As String, ByVal cpuScore As String)
        form.Controls("cu").Text = "8"
        form.Controls("ten1").Text = playerScore
        form.Controls("ten2").Text = cpuScore
        PlayRound(form, 5, 5)
    End Sub

End Module
