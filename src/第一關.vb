''' <summary>
''' A memory game on nine picture boxes P1 to P9: setup randomly marks four of them as correct cards
''' and shows every face for 1.5 s. The 蓋牌 timer then covers all cards with one back image and
''' starts the 計時 countdown. Each click goes through 判斷牌, which either ends the round through the 停止
''' timer or counts a correct card. The shared counter 正確牌 reaching 4 means a win and shows 下一關.
''' 再玩一次 repeats the setup after a loss.
''' </summary>
Public Class 第一關
    ''' <summary>
    ''' Number of correct cards found this round; it is reset to 0 at setup, on a win and on a loss.
    ''' </summary>
    Dim 正確牌
    Private Sub 第一關_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer so each run picks different cards.
        Randomize()

        Dim x As Integer = 1
        'all img is back;PicBox Enabled is false.

        Do While x <= 9
            ' Tag marks the card kind: 1 is a wrong card and 2 is a correct card. Cards stay
            ' disabled so clicks during the preview do nothing.
            Me.Controls("P" & x.ToString()).Tag = 1
            Me.Controls("P" & x.ToString()).Enabled = False
            x += 1
        Loop

        'random a(1~9) img
        x = 1

        ' Draws 1..9 until four distinct boxes hold Tag 2, and a repeated draw does not advance x.
        ' For example, Rnd() = 0.95 gives Int(8.55) + 1 = 9.
        Do While x < 5
            Dim y As Integer = Int(Rnd() * 9) + 1

            If Me.Controls("P" & y.ToString()).Tag = 1 Then

                Me.Controls("P" & y.ToString()).Tag = 2
                x = x + 1

            End If
        Loop

        '四張一樣
        x = 1
        Do While x <= 9
            Dim y As Integer = Me.Controls("P" & x.ToString()).Tag
            ' Choose picks by Tag: 1 gives a2 (the wrong face) and 2 gives 貓耳蘿莉 (the correct
            ' face). This reveals the layout for the preview.
            Me.Controls("P" & x.ToString()).BackgroundImage = Choose(y, My.Resources.a2, My.Resources.貓耳蘿莉)
            x += 1
        Loop

        下一關.Visible = False
        再玩一次.Visible = False
        OVER.Visible = False
        正確牌 = 0
        蓋牌.Start()
        蓋牌.Interval = 1500

    End Sub
    Private Sub 蓋牌_Tick(sender As System.Object, e As System.EventArgs) Handles 蓋牌.Tick
        Dim x As Integer = 1
        Do While x <= 9
            ' Every card gets the same back image so they can't be told apart, and enabling them
            ' lets clicks through.
            Me.Controls("P" & x.ToString()).BackgroundImage = My.Resources.濾色水母
            Me.Controls("P" & x.ToString()).Enabled = True
            x += 1
        Loop

        蓋牌.Stop()
        計時.Start()
        秒數.Text = 3
    End Sub

    Private Sub 計時_Tick(sender As System.Object, e As System.EventArgs) Handles 計時.Tick
        秒數.Text -= 1
        If 秒數.Text = 0 Then
            計時.Stop()
            If 正確牌 = 4 Then
                下一關.Visible = True
            Else
                停止.Start()
            End If


            正確牌 = 0
        End If
    End Sub

    ''' <summary>
    ''' Ends the round on its first tick and then stops itself.
    ''' </summary>
    Private Sub 停止_Tick(sender As System.Object, e As System.EventArgs) Handles 停止.Tick

        For x As Integer = 1 To 9
            Me.Controls("P" & x.ToString()).Enabled = False
        Next
        OVER.Visible = True
        再玩一次.Visible = True

        正確牌 = 0
        停止.Stop()
    End Sub


    Private Sub P1_Click(sender As System.Object, e As System.EventArgs) Handles P1.Click
        判斷牌(1)
    End Sub

    Private Sub P2_Click(sender As System.Object, e As System.EventArgs) Handles P2.Click
        判斷牌(2)
    End Sub
    Private Sub P3_Click(sender As System.Object, e As System.EventArgs) Handles P3.Click
        判斷牌(3)
    End Sub
    Private Sub P4_Click(sender As System.Object, e As System.EventArgs) Handles P4.Click
        判斷牌(4)
    End Sub
    Private Sub P5_Click(sender As System.Object, e As System.EventArgs) Handles P5.Click
        判斷牌(5)
    End Sub
    Private Sub P6_Click(sender As System.Object, e As System.EventArgs) Handles P6.Click
        判斷牌(6)
    End Sub
    Private Sub P7_Click(sender As System.Object, e As System.EventArgs) Handles P7.Click
        判斷牌(7)
    End Sub
    Private Sub P8_Click(sender As System.Object, e As System.EventArgs) Handles P8.Click
        判斷牌(8)
    End Sub
    Private Sub P9_Click(sender As System.Object, e As System.EventArgs) Handles P9.Click
        判斷牌(9)
    End Sub
    ''' <summary>
    ''' X is the card number 1..9 passed by the click handlers.
    ''' </summary>
    Private Sub 判斷牌(ByVal X)
        If Me.Controls("P" & X.ToString()).Tag = 1 Then
            ' For a wrong card, the face is shown and the countdown halts. 停止 then disables the
            ' board and shows OVER.
            Me.Controls("P" & X.ToString()).BackgroundImage = My.Resources.a2
            計時.Stop()
            停止.Start()
        End If
        If Me.Controls("P" & X.ToString()).Tag = 2 Then
            Me.Controls("P" & X.ToString()).BackgroundImage = My.Resources.貓耳蘿莉
            ' Disabling the card stops a second click from counting it twice.
            Me.Controls("P" & X.ToString()).Enabled = False
            正確牌 = 正確牌 + 1
            If 正確牌 = 4 Then
                計時.Stop()
                下一關.Visible = True
                正確牌 = 0
                ' Freezes the board after the fourth correct card.
                For i As Integer = 1 To 9
                    Me.Controls("P" & i.ToString()).Enabled = False
                Next
            End If
        End If
    End Sub
    Private Sub 再玩一次_Click(sender As System.Object, e As System.EventArgs) Handles 再玩一次.Click
        OVER.Visible = False
        再玩一次.Visible = False
        秒數.Text = 3
        正確牌 = 0
        ' Repeats the board setup from 第一關_Load, so a change to one must be made in the other too.
        Dim x As Integer = 1
        'all img is back;PicBox Enabled is false.

        Do While x <= 9
            Me.Controls("P" & x.ToString()).Tag = 1
            Me.Controls("P" & x.ToString()).Enabled = False
            x += 1
        Loop

        'random a(1~9) img
        x = 1

        Do While x < 5
            Dim y As Integer = Int(Rnd() * 9) + 1

            If Me.Controls("P" & y.ToString()).Tag = 1 Then

                Me.Controls("P" & y.ToString()).Tag = 2
                x = x + 1

            End If
        Loop

        '四張一樣
        x = 1
        Do While x <= 9
            Dim y As Integer = Me.Controls("P" & x.ToString()).Tag
            Me.Controls("P" & x.ToString()).BackgroundImage = Choose(y, My.Resources.a2, My.Resources.貓耳蘿莉)
            x += 1
        Loop
        蓋牌.Start()
        蓋牌.Interval = 1500
    End Sub



    Private Sub 結束_Click(sender As System.Object, e As System.EventArgs) Handles 結束.Click
        End
    End Sub

    Private Sub 下一關_Click(sender As System.Object, e As System.EventArgs) Handles 下一關.Click
        ' The form is hidden and disabled rather than closed, and 第二關 is shown in its place.
        Me.Visible = False
        Me.Enabled = False
        第二關.Visible = True
    End Sub
End Class
