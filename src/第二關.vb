''' <summary>
''' A 16-tile memory round: each round marks a random set of tiles as targets through their Tag (1
''' plain, 2 target), shows every face, and then a cover timer hides them and starts a countdown.
''' Tile clicks all go through 判斷牌, which ends the round on a plain tile or counts target hits
''' toward the stage's quota. The shared stage field 第二次 (0, then 1, then 2) sets the quota, the
''' countdown length and the preview time. 下一關 either replays at stage 1 or hands off to 第三關.
''' </summary>
Public Class 第二關
    ''' <summary>
    ''' 正確牌 counts the target tiles found in the current round. 第二次 is the stage: 0 means 6 targets
    ''' and 6 seconds, 1 means 8 targets and 8 seconds, and 2 means both stages are cleared.
    ''' </summary>
    Dim 正確牌, 第二次
    Private Sub 第二關_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Randomize()
        第二次 = 0

        For i = 1 To 16
            ' Every tile goes back to plain and is disabled, so the preview cannot be clicked
            ' before it is covered.
            Me.Controls("P" & i.ToString).Tag = 1
            Me.Controls("P" & i.ToString).Enabled = False
        Next i

        Dim MyNumber As Integer
        i = 1
        ' Loops until 6 distinct tiles are marked, because i only advances when the pick was still
        ' plain. Load always draws 6, since 第二次 was just set to 0.
        Do While i < 7
            ' Rnd() is in [0,1), so this gives 1 to 16. For example, Rnd() = 0.99 gives Int(15.84)
            ' + 1 = 16.
            MyNumber = Int(Rnd() * 16) + 1
            If Me.Controls("P" & MyNumber.ToString).Tag = 1 Then
                Me.Controls("P" & MyNumber.ToString).Tag = 2
                i = i + 1
            End If
        Loop

        For i = 1 To 16
            MyNumber = Me.Controls("P" & i.ToString).Tag
            ' Choose picks the face by Tag: 1 gives a1 and 2 gives 貓耳蘿莉.
            Me.Controls("P" & i.ToString).BackgroundImage = Choose(MyNumber, My.Resources.a1, My.Resources.貓耳蘿莉)
        Next i

        下一關.Visible = False
        再玩一次.Visible = False
        OVER.Visible = False

        正確牌 = 0
        蓋牌.Start()

        ' The preview lasts 1800 ms at stage 0 and 2000 ms at stage 1.
        If 第二次 = 0 Then
            蓋牌.Interval = 1800
        ElseIf 第二次 = 1 Then
            蓋牌.Interval = 2000
        End If
    End Sub

    ''' <summary>
    ''' Runs once per round: it covers all faces, enables the tiles, stops itself and starts the
    ''' one-second countdown, which is seeded with the stage's seconds.
    ''' </summary>
    Private Sub 蓋牌_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 蓋牌.Tick
        For i = 1 To 16
            Me.Controls("P" & i.ToString).BackgroundImage = My.Resources.濾色水母
            Me.Controls("P" & i.ToString).Enabled = True
        Next i

        蓋牌.Stop()
        計時.Start()

        If 第二次 = 0 Then
            秒數.Text = 6
        ElseIf 第二次 = 1 Then
            秒數.Text = 8
        End If
    End Sub

    Private Sub 計時_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 計時.Tick
        '計時
        秒數.Text -= 1

        ' When the count reaches zero, the countdown stops and the outcome is decided from 正確牌 and
        ' the stage.
        If 秒數.Text = 0 Then
            計時.Stop()
            If 正確牌 = 6 And 第二次 = 0 Then
                下一關.Visible = True
            Else
                停止.Start()
            End If
            If 正確牌 = 8 And 第二次 = 1 Then
                下一關.Visible = True
            Else
                停止.Start()
            End If

            正確牌 = 0
        End If
    End Sub

    ''' <summary>
    ''' Runs once: it locks the board and offers 再玩一次. Both timeouts and wrong clicks route here.
    ''' </summary>
    Private Sub 停止_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 停止.Tick
        Dim i
        For i = 1 To 16
            Me.Controls("P" & i.ToString).Enabled = False
        Next i

        OVER.Visible = True
        再玩一次.Visible = True
        正確牌 = 0
        停止.Stop()
    End Sub

    ''' <summary>
    ''' X is a tile number from 1 to 16. A plain tile reveals its face, stops the countdown and
    ''' starts 停止, which ends the round.
    ''' </summary>
    Private Sub 判斷牌(ByVal X)
        If Me.Controls("P" & X.ToString).Tag = 1 Then
            Me.Controls("P" & X.ToString).BackgroundImage = My.Resources.a1
            計時.Stop()
            停止.Start()
        End If

        If Me.Controls("P" & X.ToString).Tag = 2 Then
            Me.Controls("P" & X.ToString).BackgroundImage = My.Resources.貓耳蘿莉
            ' The found tile is disabled, so clicking it again cannot count twice.
            Me.Controls("P" & X.ToString).Enabled = False
            正確牌 = 正確牌 + 1
            ' Clearing stage 0 moves 第二次 to 1 and resets 正確牌 to 0. Because of that, the stage 1
            ' check below cannot also fire in the same call.
            If 正確牌 = 6 And 第二次 = 0 Then
                Dim i
                計時.Stop()
                下一關.Visible = True
                第二次 = 1
                正確牌 = 0
                For i = 1 To 16
                    Me.Controls("P" & i.ToString).Enabled = False
                Next i
            End If
            If 正確牌 = 8 And 第二次 = 1 Then
                Dim i
                計時.Stop()
                下一關.Visible = True
                第二次 = 2
                正確牌 = 0
                For i = 1 To 16
                    Me.Controls("P" & i.ToString).Enabled = False
                Next i
            End If
        End If
    End Sub

    Private Sub P1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1.Click
        判斷牌(1)
    End Sub

    Private Sub P2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2.Click
        判斷牌(2)

    End Sub

    Private Sub P3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P3.Click
        判斷牌(3)
    End Sub

    Private Sub P4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P4.Click
        判斷牌(4)
    End Sub

    Private Sub P5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P5.Click
        判斷牌(5)
    End Sub

    Private Sub P6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P6.Click
        判斷牌(6)

    End Sub

    Private Sub P7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P7.Click
        判斷牌(7)
    End Sub

    Private Sub P8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P8.Click
        判斷牌(8)
    End Sub

    Private Sub P9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P9.Click
        判斷牌(9)
    End Sub

    Private Sub P10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P10.Click
        判斷牌(10)
    End Sub

    Private Sub P11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P11.Click
        判斷牌(11)
    End Sub

    Private Sub P12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P12.Click
        判斷牌(12)
    End Sub

    Private Sub P13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P13.Click
        判斷牌(13)
    End Sub

    Private Sub P14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P14.Click
        判斷牌(14)
    End Sub

    Private Sub P15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P15.Click
        判斷牌(15)
    End Sub

    Private Sub P16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P16.Click
        判斷牌(16)
    End Sub

    Private Sub 再玩一次_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 再玩一次.Click
        再玩一次副程式()
    End Sub

    ''' <summary>
    ''' Rebuilds a round for the current stage. It is used by both 再玩一次 and 下一關, and it redraws the
    ''' targets instead of reusing the old layout.
    ''' </summary>
    Private Sub 再玩一次副程式()
        Dim Max
        Dim MyNumber As Integer
        Dim i As Integer

        OVER.Visible = False
        再玩一次.Visible = False
        下一關.Visible = False

        If 第二次 = 0 Then
            秒數.Text = 6
        ElseIf 第二次 = 1 Then
            秒數.Text = 8
        End If

        正確牌 = 0

        For i = 1 To 16
            Me.Controls("P" & i.ToString).Tag = 1
            Me.Controls("P" & i.ToString).Enabled = False
        Next i

        i = 1
        If 第二次 = 0 Then
            Max = 7
        ElseIf 第二次 = 1 Then
            Max = 9
        End If
        ' Max is one more than the target count: 7 gives 6 targets and 9 gives 8.
        Do While i < Max
            MyNumber = Int(Rnd() * 16) + 1
            If Me.Controls("P" & MyNumber.ToString).Tag = 1 Then
                Me.Controls("P" & MyNumber.ToString).Tag = 2
                i = i + 1
            End If
        Loop

        For i = 1 To 16
            MyNumber = Me.Controls("P" & i.ToString).Tag
            Me.Controls("P" & i.ToString).BackgroundImage = Choose(MyNumber, My.Resources.a1, My.Resources.貓耳蘿莉)
        Next i

        蓋牌.Start()

        If 第二次 = 0 Then
            蓋牌.Interval = 1800

        ElseIf 第二次 = 1 Then
            蓋牌.Interval = 2000

        End If

    End Sub

    ''' <summary>
    ''' End terminates the whole application.
    ''' </summary>
    Private Sub 結束_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 結束.Click
        End
    End Sub

    Private Sub 下一關_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 下一關.Click
        ' A stage of 1 means stage 0 was just cleared, so an 8-target round starts. A stage of 2
        ' hides and disables this form and shows 第三關.
        If 第二次 = 1 Then
            再玩一次副程式()
        ElseIf 第二次 = 2 Then
            Me.Visible = False
            Me.Enabled = False
            第三關.Visible = True
        End If

    End Sub
End Class
