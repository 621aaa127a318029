''' <summary>
''' Main menu form: each button hides and disables this form, then shows either 第一關 or 遊戲說明.
''' </summary>
Public Class 主頁

    Private Sub 遊戲開始_Click(sender As Object, e As EventArgs) Handles 遊戲開始.Click
        '按下鈕時，此畫面不可視，進入下一個畫面
        Me.Visible = False
        ' Only 第一關's visibility is set here; unlike 遊戲說明, it is not explicitly enabled.
        Me.Enabled = False
        第一關.Visible = True
    End Sub

    Private Sub 說明_Click(sender As Object, e As EventArgs) Handles 說明.Click
        '按下時，顯示遊戲說明畫面(說明遊玩方式)

        Me.Visible = False
        Me.Enabled = False


        遊戲說明.Visible = True
        遊戲說明.Enabled = True

    End Sub

    Private Sub 主頁_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '顯示主畫面，遊戲開始、遊戲玩法
        Me.Enabled = True
        Me.Visible = True
    End Sub
End Class
