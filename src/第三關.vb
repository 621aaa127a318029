''' <summary>
''' Runs a memory game on 25 picture controls named P1 to P25. A random set of cards is marked with
''' Tag 2 and shown face up, then covered, and the player must click every marked card before the
''' countdown ends. Control passes through three timers in order: 蓋牌 covers the board and enables
''' clicks, 計時 counts 秒數 down once per tick, and 停止 ends a lost round by locking the board and
''' showing OVER and 再玩一次. Each click routes through 判斷牌, which reveals the card and counts hits in
''' 正確牌. The field 第二次 holds the stage (0, then 1, then 2) and picks the preview length, the
''' countdown start and, in 再玩一次副程式, the number of targets.
''' </summary>
Public Class 第三關
    ''' <summary>
    ''' Both fields are untyped Objects; until assigned they hold Nothing, which compares equal to
    ''' 0, so the first load behaves as stage 0.
    ''' </summary>
    Dim 正確牌, 第二次 '設定全域變數(在此頁面都可以使用)
    Private Sub 第三關_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim MyNumber, AllMyNumber As Integer '設定區域變數(僅在這段程式碼活動)
        Randomize() '建立亂數
        For AllMyNumber = 1 To 25
            ' Tag 1 marks a plain card; cards stay disabled so clicks during the preview do
            ' nothing.
            Me.Controls("P" & AllMyNumber.ToString()).Tag = 1 '為所有物件做設定(值,介面)
            Me.Controls("P" & AllMyNumber.ToString()).Enabled = False 'enabled(啟用)設定為false
        Next

        AllMyNumber = 1 '從1開始計數
        ' The counter starts at 1 and rises only on a fresh pick, so the loop ends at 9 after
        ' exactly 8 distinct cards are tagged 2.
        Do While AllMyNumber < 9
            ' Int(Rnd() * 25) + 1 yields a card number from 1 to 25.
            MyNumber = Int(Rnd() * 25) + 1
            ' A card already tagged 2 is skipped and a new number is drawn, so duplicates cannot
            ' reduce the target count.
            If Controls("P" & MyNumber.ToString()).Tag = 1 Then
                Controls("P" & MyNumber.ToString()).Tag = 2
                AllMyNumber += 1
            End If
        Loop

        For AllMyNumber = 1 To 25
            MyNumber = Controls("P" & AllMyNumber.ToString()).Tag
            ' Choose treats the tag as a 1-based index: tag 1 shows a1 and tag 2 shows 貓耳蘿莉,
            ' exposing the targets during the preview.
            Controls("P" & AllMyNumber.ToString()).BackgroundImage = Choose(MyNumber, My.Resources.a1, My.Resources.貓耳蘿莉)
            '指定一張貓耳蘿莉為正確牌
        Next

        下一關.Visible = False
        再玩一次.Visible = False
        OVER.Visible = False  '把遊戲按鈕設定為不可見
        正確牌 = 0
        蓋牌.Start()
        ' Stage 0 previews for 2500 ms and stage 1 for 3000 ms before 蓋牌 fires.
        If 第二次 = 0 Then
            蓋牌.Interval = 2500
        ElseIf 第二次 = 1 Then
            蓋牌.Interval = 3000
        End If
    End Sub

    Private Sub 蓋牌_Tick(sender As Object, e As EventArgs) Handles 蓋牌.Tick
        Dim AllMyNumber As Integer '設定區域變數(只有在這裡使用)
        For AllMyNumber = 1 To 25
            ' Every face is covered, but the tags are kept so 判斷牌 can still tell targets from
            ' plain cards.
            Me.Controls("P" & AllMyNumber.ToString()).BackgroundImage = My.Resources.濾色水母
            Me.Controls("P" & AllMyNumber.ToString()).Enabled = True
        Next
        蓋牌.Stop()  '後面的timer(計數器開始)
        計時.Start()
        ' The countdown starts at 12 seconds in stage 0 and 15 in stage 1.
        If 第二次 = 0 Then
            秒數.Text = 12
        ElseIf 第二次 = 1 Then
            秒數.Text = 15
        End If
    End Sub

    ''' <summary>
    ''' The label text is converted to a number by late binding, so "12" becomes 11 on the next
    ''' tick.
    ''' </summary>
    Private Sub 計時_Tick(sender As Object, e As EventArgs) Handles 計時.Tick '開始計時
        秒數.Text -= 1
        ' At zero the countdown halts; a full hit count for the stage shows 下一關, otherwise 停止 is
        ' started.
        If 秒數.Text = 0 Then
            計時.Stop() '計故終止
            If 正確牌 = 8 And 第二次 = 0 Then '判斷有沒有翻完全部
                下一關.Visible = True
            Else
                停止.Start()
            End If
            If 正確牌 = 10 And 第二次 = 1 Then '判斷有沒有翻完全部
                下一關.Visible = True
            Else
                停止.Start()
            End If
            正確牌 = 0
        End If
    End Sub

    ''' <summary>
    ''' 停止 acts as a one-shot delay: on its first tick it locks every card, shows OVER and 再玩一次, and
    ''' stops itself.
    ''' </summary>
    Private Sub 停止_Tick(sender As Object, e As EventArgs) Handles 停止.Tick '時間到時觸發事件
        Dim AllMyNumber
        For AllMyNumber = 1 To 25
            Me.Controls("P" & AllMyNumber.ToString()).Enabled = False
        Next
        OVER.Visible = True
        再玩一次.Visible = True
        正確牌 = 0
        停止.Stop()
    End Sub

    ''' <summary>
    ''' X is the card number from 1 to 25 passed by the P click handlers.
    ''' </summary>
    Private Sub 判斷牌(ByVal X) '副程式(X為變數)
        Dim a, b

        ' Clicking a plain card loses the round: the countdown is halted and 停止 finishes the
        ' round.
        If Me.Controls("P" & X.ToString()).Tag = 1 Then
            Me.Controls("P" & X.ToString()).BackgroundImage = My.Resources.a1 '若mytag為1
            計時.Stop()
            停止.Start()
        End If

        If Me.Controls("P" & X.ToString()).Tag = 2 Then
            Me.Controls("P" & X.ToString()).BackgroundImage = My.Resources.貓耳蘿莉
            ' The found card is disabled so a second click on it cannot count twice.
            Me.Controls("P" & X.ToString).Enabled = False
            正確牌 = 正確牌 + 1
            ' Eight hits clear stage 0, which moves to stage 1 and locks the board until 下一關 is
            ' clicked. 正確牌 is reset first, so the stage-1 test below, which now sees 第二次 = 1,
            ' cannot also fire on the same click.
            If 正確牌 = 8 And 第二次 = 0 Then
                計時.Stop()
                下一關.Visible = True
                第二次 = 1 '設定「第二關」為電腦選好的貓耳蘿莉
                正確牌 = 0
                For a = 1 To 25
                    Me.Controls("P" & a.ToString()).Enabled = False
                Next
            End If
            ' Ten hits clear stage 1, which moves 第二次 to 2.
            If 正確牌 = 10 And 第二次 = 1 Then
                計時.Stop()
                下一關.Visible = False
                第二次 = 2 '設定「第二關」為電腦選好的貓耳蘿莉
                正確牌 = 0
                For b = 1 To 25
                    Me.Controls("P" & b.ToString()).Enabled = False
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each P handler passes its own number, so a click on P7 calls 判斷牌(7).
    ''' </summary>
    Private Sub P1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P1.Click
        判斷牌(1)
    End Sub
    Private Sub P2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P2.Click
        判斷牌(2)
    End Sub
    Private Sub P3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P3.Click
        判斷牌(3)
    End Sub
    Private Sub P4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P4.Click
        判斷牌(4)
    End Sub
    Private Sub P5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P5.Click
        判斷牌(5)
    End Sub
    Private Sub P6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P6.Click
        判斷牌(6)
    End Sub
    Private Sub P7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P7.Click
        判斷牌(7)
    End Sub
    Private Sub P8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P8.Click
        判斷牌(8)
    End Sub
    Private Sub P9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P9.Click
        判斷牌(9)
    End Sub
    Private Sub P10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P10.Click
        判斷牌(10)
    End Sub
    Private Sub P11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P11.Click
        判斷牌(11)
    End Sub
    Private Sub P12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P12.Click
        判斷牌(12)
    End Sub
    Private Sub P13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P13.Click
        判斷牌(13)
    End Sub
    Private Sub P14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P14.Click
        判斷牌(14)
    End Sub
    Private Sub P15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P15.Click
        判斷牌(15)
    End Sub
    Private Sub P16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P16.Click
        判斷牌(16)
    End Sub
    Private Sub P17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P17.Click
        判斷牌(17)
    End Sub
    Private Sub P18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P18.Click
        判斷牌(18)
    End Sub
    Private Sub P19_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P19.Click
        判斷牌(19)
    End Sub
    Private Sub P20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P20.Click
        判斷牌(20)
    End Sub
    Private Sub P21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P21.Click
        判斷牌(21)
    End Sub
    Private Sub P22_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P22.Click
        判斷牌(22)
    End Sub
    Private Sub P23_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P23.Click
        判斷牌(23)
    End Sub
    Private Sub P24_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P24.Click
        判斷牌(24)
    End Sub
    Private Sub P25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P25.Click
        判斷牌(25)
    End Sub

    Private Sub 再玩一次_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 再玩一次.Click
        再玩一次副程式()
    End Sub

    ''' <summary>
    ''' 再玩一次 and 下一關 both call this. It rebuilds the board the same way Load does, but the target
    ''' count depends on the stage.
    ''' </summary>
    Private Sub 再玩一次副程式()
        Dim MyNumber, AllMyNumber As Integer
        Dim Max
        OVER.Visible = False
        再玩一次.Visible = False
        下一關.Visible = False
        If 第二次 = 0 Then
            秒數.Text = 12
        ElseIf 第二次 = 1 Then
            秒數.Text = 15
        End If
        正確牌 = 0
        For AllMyNumber = 1 To 25
            Me.Controls("P" & AllMyNumber.ToString()).Tag = 1 '讓所有物件的tag設定為1
            Me.Controls("P" & AllMyNumber.ToString()).Enabled = False
        Next

        AllMyNumber = 1
        ' Max is one above the target count because the counter starts at 1: 9 gives 8 targets and
        ' 11 gives 10.
        If 第二次 = 0 Then
            Max = 9
        ElseIf 第二次 = 1 Then
            Max = 11
        End If
        Do While AllMyNumber < Max
            MyNumber = Int(Rnd() * 25) + 1
            If Controls("P" & MyNumber.ToString()).Tag = 1 Then
                Controls("P" & MyNumber.ToString()).Tag = 2
                AllMyNumber += 1
            End If
        Loop

        For AllMyNumber = 1 To 25
            MyNumber = Controls("P" & AllMyNumber.ToString()).Tag
            Controls("P" & AllMyNumber.ToString()).BackgroundImage = Choose(MyNumber, My.Resources.a1, My.Resources.貓耳蘿莉)
        Next

        蓋牌.Start()
        If 第二次 = 0 Then
            蓋牌.Interval = 2500
        ElseIf 第二次 = 1 Then
            蓋牌.Interval = 3000
        End If
    End Sub

    ''' <summary>
    ''' End terminates the whole application at once.
    ''' </summary>
    Private Sub 結束_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 結束.Click
        End
    End Sub

    Private Sub 下一關_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 下一關.Click
        ' In stage 1 a 10-card round starts on the same form; in stage 2 the form is hidden and
        ' disabled.
        If 第二次 = 1 Then
            再玩一次副程式()
        ElseIf 第二次 = 2 Then
            Me.Visible = False
            Me.Enabled = False
        End If

    End Sub
End Class
