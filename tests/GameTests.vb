Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports NUnit.Framework
Imports Game = WindowsApplication1

' Plays the game through the forms as the program joins them: My.Forms' default instances,
' buttons clicked, cards clicked and timers ticked by hand instead of by the clock.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class GameTests

    Private ReadOnly Property Forms As Game.My.MyProject.MyForms
        Get
            Return Game.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Clearing each My.Forms default instance makes the next access build a new form, so one
    ''' test's dealt cards, running timers and visibility cannot carry into the next.
    ''' </summary>
    <SetUp>
    Public Sub NewGame()
        Forms.主頁 = Nothing
        Forms.遊戲說明 = Nothing
        Forms.第一關 = Nothing
        Forms.第二關 = Nothing
        Forms.第三關 = Nothing
    End Sub

    ' A card takes a click only while it is enabled, as under a real mouse.
    Private Shared Sub Click(card As Control)
        If card.Enabled Then
            ' OnClick is protected, so reflection raises the Click event directly; PerformClick
            ' exists only on buttons, and cards are other controls.
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(card, {EventArgs.Empty})
        End If
    End Sub

    ' A timer ticks only while it runs.
    Private Shared Sub Tick(timer As Timer)
        ' Asserting first makes a test fail when it expects a tick from a timer the game has
        ' already stopped.
        Assert.IsTrue(timer.Enabled, "the timer is not running")
        ' Invoking the protected OnTick runs the Tick handlers once, synchronously, so each call
        ' stands for one timer interval and the test decides exactly how much time passes.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    Private Shared Function Cards(form As Form) As List(Of Control)
        Dim all As New List(Of Control)
        Dim n = 1
        ' Cards are found by the names P1, P2 and so on, and the scan stops at the first missing
        ' number, so a deck must be numbered without gaps: with P1 to P9 present the loop tries
        ' P10, misses, and returns nine cards.
        While form.Controls.ContainsKey("P" & n)
            all.Add(form.Controls("P" & n))
            n += 1
        End While
        Return all
    End Function

    Private Shared Function Targets(form As Form) As List(Of Control)
        ' A Tag of 2 marks a card the player must find; other tests treat a Tag of 1 as a plain
        ' card, and CInt throws if a Tag is not numeric.
        Return Cards(form).FindAll(Function(c) CInt(c.Tag) = 2)
    End Function

    Private Shared Function Face(card As Control) As Color
        ' Images are told apart by their top-left pixel alone, which works only while the images
        ' compared here differ in that pixel.
        Return CType(card.BackgroundImage, Bitmap).GetPixel(0, 0)
    End Function

    ' Checks a fresh deal of the given number of targets, then covers it.
    Private Shared Sub Deal(form As Form, cardCount As Integer, targetCount As Integer, plain As Bitmap, cover As Timer, seconds As Label, countdown As Integer)
        Assert.AreEqual(cardCount, Cards(form).Count)
        Assert.AreEqual(targetCount, Targets(form).Count)
        ' Before the cover timer fires, every card is disabled and face up: targets show one image
        ' and the rest show the level's plain image.
        For Each card In Cards(form)
            Assert.IsFalse(card.Enabled)
            Assert.AreEqual(If(CInt(card.Tag) = 2, Game.My.Resources.貓耳蘿莉, plain).GetPixel(0, 0), Face(card))
        Next
        ' One tick of the cover timer must stop that timer, show the countdown's starting value (3
        ' for level one) and turn every card to the same enabled back.
        Tick(cover)
        Assert.IsFalse(cover.Enabled)
        Assert.AreEqual(countdown.ToString(), seconds.Text)
        For Each card In Cards(form)
            Assert.IsTrue(card.Enabled)
            Assert.AreEqual(Game.My.Resources.濾色水母.GetPixel(0, 0), Face(card))
        Next
    End Sub

    Private Shared Sub ClickTargets(form As Form)
        For Each card In Targets(form)
            Click(card)
            ' A correct click turns the target face up again.
            Assert.AreEqual(Game.My.Resources.貓耳蘿莉.GetPixel(0, 0), Face(card))
        Next
    End Sub

    Private Function CoveredLevelOne() As Game.第一關
        Forms.主頁.Visible = True
        ' Going through the main page's button, instead of showing 第一關 directly, also exercises
        ' the handler that opens the level.
        Forms.主頁.遊戲開始.PerformClick()
        Tick(Forms.第一關.蓋牌)
        Return Forms.第一關
    End Function

    Private Function WonLevelOne() As Game.第一關
        Dim level = CoveredLevelOne()
        ClickTargets(level)
        Return level
    End Function

    <Test>
    Public Sub StartsOnTheMainPage()
        Dim app As New Game.My.MyApplication()
        ' OnCreateMainForm and MainForm are protected members of the application framework, so
        ' reflection shows which form the program would open first without starting a message
        ' loop.
        GetType(Game.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim main = CType(GetType(Game.My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app), Form)
        Assert.AreSame(Forms.主頁, main)
        main.Show()
        Assert.AreEqual("主頁-示範小組製作", main.Text)
        Assert.IsTrue(Forms.主頁.遊戲開始.Visible)
        Assert.AreEqual("遊戲開始", Forms.主頁.遊戲開始.Text)
        Assert.IsTrue(Forms.主頁.說明.Visible)
        Assert.AreEqual("遊戲玩法", Forms.主頁.說明.Text)
    End Sub

    <Test>
    Public Sub HowToPlayShowsTheRulesAndLeadsBack()
        Forms.主頁.Visible = True
        Forms.主頁.說明.PerformClick()
        Assert.IsFalse(Forms.主頁.Visible)
        Assert.IsTrue(Forms.遊戲說明.Visible)
        StringAssert.StartsWith("遊戲方法:", Forms.遊戲說明.Label1.Text)
        Forms.遊戲說明.說明.PerformClick()
        Assert.IsFalse(Forms.遊戲說明.Visible)
        Assert.IsTrue(Forms.主頁.Visible)
    End Sub

    <Test>
    Public Sub LevelOneIsWonByFindingTheFourTargets()
        Forms.主頁.Visible = True
        Forms.主頁.遊戲開始.PerformClick()
        Assert.IsFalse(Forms.主頁.Visible)
        Dim level = Forms.第一關
        Assert.IsTrue(level.Visible)
        Deal(level, 9, 4, Game.My.Resources.a2, level.蓋牌, level.秒數, 3)
        Assert.IsFalse(level.下一關.Visible)
        ClickTargets(level)
        Assert.IsTrue(level.下一關.Visible)
        Assert.IsFalse(level.OVER.Visible)
    End Sub

    <Test>
    Public Sub WrongCardEndsTheGameAndRetryDealsAgain()
        Dim level = CoveredLevelOne()
        Dim plain = Cards(level).Find(Function(c) CInt(c.Tag) = 1)
        Click(plain)
        Assert.AreEqual(Game.My.Resources.a2.GetPixel(0, 0), Face(plain))
        ' A wrong click stops the countdown at once, but the game-over screen waits for the
        ' separate 停止 timer, which the next line ticks by hand.
        Assert.IsFalse(level.計時.Enabled)
        Tick(level.停止)
        Assert.IsTrue(level.OVER.Visible)
        Assert.IsTrue(level.再玩一次.Visible)
        Assert.IsTrue(Cards(level).TrueForAll(Function(c) Not c.Enabled))
        level.再玩一次.PerformClick()
        Assert.IsFalse(level.OVER.Visible)
        Assert.IsFalse(level.再玩一次.Visible)
        ' Retrying must deal the same nine cards and four targets again, with the cover timer
        ' running anew.
        Deal(level, 9, 4, Game.My.Resources.a2, level.蓋牌, level.秒數, 3)
    End Sub

    <Test>
    Public Sub LevelsTwoAndThreeLeadToTheThirdForm()
        Dim first = WonLevelOne()
        first.下一關.PerformClick()
        Assert.IsFalse(first.Visible)
        Dim level = Forms.第二關
        Assert.IsTrue(level.Visible)
        Deal(level, 16, 6, Game.My.Resources.a1, level.蓋牌, level.秒數, 6)
        ClickTargets(level)
        Assert.IsTrue(level.下一關.Visible)
        level.下一關.PerformClick()
        ' 下一關 on the second form starts its next round on the same form: 16 cards again, but eight
        ' targets and an eight-second countdown.
        Deal(level, 16, 8, Game.My.Resources.a1, level.蓋牌, level.秒數, 8)
        ClickTargets(level)
        Assert.IsTrue(level.下一關.Visible)
        level.下一關.PerformClick()
        Assert.IsFalse(level.Visible)
        Assert.IsTrue(Forms.第三關.Visible)
    End Sub

    <Test>
    Public Sub LevelsFourAndFiveEndTheGame()
        Dim level = Forms.第三關
        level.Visible = True
        ' The third form is shown directly, so its first deal must not depend on state left by
        ' earlier levels.
        Deal(level, 25, 8, Game.My.Resources.a1, level.蓋牌, level.秒數, 12)
        ClickTargets(level)
        Assert.IsTrue(level.下一關.Visible)
        level.下一關.PerformClick()
        Deal(level, 25, 10, Game.My.Resources.a1, level.蓋牌, level.秒數, 15)
        ClickTargets(level)
        Assert.IsFalse(level.下一關.Visible)
        Assert.IsFalse(level.OVER.Visible)
        Assert.IsTrue(Cards(level).TrueForAll(Function(c) Not c.Enabled))
        ' 結束 stays for the player to end the game with.
        Assert.IsTrue(level.結束.Visible AndAlso level.結束.Enabled)
    End Sub

    <Test>
    Public Sub FoundCardCountsOnce()
        Dim levels As Form() = {Forms.第一關, Forms.第二關, Forms.第三關}
        For Each level In levels
            level.Visible = True
            ' The array holds plain Form values, so the 蓋牌 timer is read by reflection as a
            ' non-public instance property.
            Dim cover = CType(level.GetType().GetProperty("蓋牌", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(level), Timer)
            Tick(cover)
            Dim found = Targets(level)(0)
            ' Clicking one found target as many times as there are targets must not complete the
            ' level; a hidden 下一關 afterwards shows each card is counted once.
            For i = 1 To Targets(level).Count
                Click(found)
            Next
            ' The form's name is the failure message, so a failure tells which level counted
            ' twice.
            Assert.IsFalse(level.Controls("下一關").Visible, level.Name)
        Next
    End Sub

    <Test>
    Public Sub CountdownRunningOutEndsLevelOne()
        Dim level = CoveredLevelOne()
        ' One target is found first; the three ticks then use up level one's three-second
        ' countdown, after which 計時 has stopped itself and 停止 takes over.
        Click(Targets(level)(0))
        For i = 1 To 3
            Tick(level.計時)
        Next
        Assert.IsFalse(level.計時.Enabled)
        Tick(level.停止)
        Assert.IsTrue(level.OVER.Visible)
        Assert.IsFalse(level.下一關.Visible)
    End Sub

    <Test>
    Public Sub RoundTwoOfLevelTwoEndsOnTimeAndRetriesRoundTwo()
        WonLevelOne().下一關.PerformClick()
        Dim level = Forms.第二關
        Tick(level.蓋牌)
        ClickTargets(level)
        level.下一關.PerformClick()
        Tick(level.蓋牌)
        ' Eight ticks use up round two's eight-second countdown, and the retry below must deal
        ' round two's eight targets again, not round one's six.
        For i = 1 To 8
            Tick(level.計時)
        Next
        Tick(level.停止)
        Assert.IsTrue(level.OVER.Visible)
        level.再玩一次.PerformClick()
        Deal(level, 16, 8, Game.My.Resources.a1, level.蓋牌, level.秒數, 8)
    End Sub
End Class
