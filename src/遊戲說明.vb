''' <summary>
''' On load, fills Label1 with the game instructions (a heading line, then the remaining sentences
''' joined with no line breaks), and clicking 說明 hides and disables this form while showing and
''' enabling 主頁.
''' </summary>
Public Class 遊戲說明

    Private Sub 說明_Click(sender As Object, e As EventArgs) Handles 說明.Click
        Me.Visible = False
        Me.Enabled = False

        主頁.Visible = True
        主頁.Enabled = True
    End Sub

    Private Sub 遊戲說明_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i1 = "遊戲方法:"
        Dim i2 = "遊戲一開始隨機出現數張下方圖案的牌，玩者必須記住要翻開圖案牌的位置。"
        Dim i3 = "第一關會出現四張牌，第二關會出現六張牌，第三關會出現八張牌，第四關會出現八張牌，第五關會出現10張牌"
        Dim i4 = "停留一定的秒數後，會全部蓋牌，蓋牌後使用滑鼠點選即可翻開牌，若選出全部正確的牌，"
        Dim i5 = "就表示過關，可進行下一關或結束，若點錯圖片牌表示遊戲結束，可點選再來一次或結束。"
        Label1.Text = i1 & vbNewLine & i2 & i3 & i4 & i5
    End Sub
End Class
