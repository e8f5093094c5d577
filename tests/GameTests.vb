''' <summary>
''' Tests drive the program's forms through their default instances, clicking buttons with
''' PerformClick and reading controls and the Friend fields of Form2. Message boxes are modal, so
''' Dismiss closes them from a timer and hands back their text, which lets a test check whether a
''' box appeared at all. StartGame and Guess build on Dismiss to open Form2, start a round and
''' submit entries.
''' </summary>
Public Class GameTests
    ' Each test starts on new default instances of Form1 and Form2, as the program has them.
    Public Sub New()
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
    End Sub

    ' Runs the action and dismisses the message box that it shows; returns the box's text, or Nothing.
    Private Function Dismiss(ByVal action As Action) As String
        Dim text As String = Nothing
        ' action() blocks while the modal box is open, so the timer is started first. Its ticks
        ' run inside the box's message loop every 100 ms, read the box's text and close the box.
        ' If no modal form ever appears, text stays Nothing.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In System.Windows.Forms.Application.OpenForms
                                       If f.Modal Then
                                           text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return text
    End Function

    Private Sub Hover(ByVal c As Control)
        ' OnMouseEnter is protected, so it is called through reflection to raise MouseEnter as a
        ' real pointer would, which runs Form1's handler for it.
        GetType(Control).GetMethod("OnMouseEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' OnCreateMainForm is protected; this subclass calls it to get the form the program would
    ''' start with, without running the application.
    ''' </summary>
    Private Class App
        Inherits 超級無敵估估下.My.MyApplication
        Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub ProgramOpensForm1()
        Dim f As Form1 = New App().CreateMainForm()
        Assert.Same(Forms.Form1, f)
        f.Show()
        Assert.Equal("超級無敵估估下", f.Text)
        Assert.True(Math.Abs(CType(f.BackgroundImage, Bitmap).GetPixel(5, 5).GetBrightness() - SystemColors.ActiveCaptionText.GetBrightness()) > 0.3)
        Assert.Equal({"※遊戲玩法", "確定", "回復-v-"}, {f.Label1.Text, f.Button1.Text, f.Button2.Text})
        Assert.Equal({"張小明", "王大文", "黃志強", "何美玲", "周子豪"}, f.組員名單ToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text))
    End Sub

    <Fact>
    Public Sub Form1LoadPlaysTheShippedSound()
        Forms.Form1.Show()
        Dim played As New IO.MemoryStream
        超級無敵估估下.My.Resources._6701601.CopyTo(played)
        ' The resource stream is copied out whole and must match the WAV file beside the test
        ' binary byte for byte.
        Assert.Equal(IO.File.ReadAllBytes(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "6701601.wav")), played.ToArray())
    End Sub

    <Fact>
    Public Sub HoverMovesButton1RightAndDown()
        Forms.Form1.Show()
        Dim b = Forms.Form1.Button1, before = b.Location
        Hover(b)
        ' InRange is inclusive, so each axis must move by at least 1 and at most 25 pixels.
        Assert.InRange(b.Left - before.X, 1, 25)
        Assert.InRange(b.Top - before.Y, 1, 25)
    End Sub

    <Fact>
    Public Sub Button1OpensTheGame()
        Forms.Form1.Show()
        Assert.Equal("既然你咁都禁到," & vbCrLf & "一於俾你玩啦!", Dismiss(AddressOf Forms.Form1.Button1.PerformClick))
        Assert.False(Forms.Form1.Visible)
        Assert.True(Forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub Button2PutsButton1Back()
        Forms.Form1.Show()
        Hover(Forms.Form1.Button1)
        Forms.Form1.Button2.PerformClick()
        Assert.Equal(New Point(94, 148), Forms.Form1.Button1.Location)
    End Sub

    ' Opens the game as Form1 does and presses 開始.
    Private Function StartGame() As Form2
        Forms.Form1.Show()
        Dismiss(AddressOf Forms.Form1.Button1.PerformClick)
        Forms.Form2.Button1.PerformClick()
        Return Forms.Form2
    End Function

    Private Function Guess(ByVal game As Form2, ByVal entry As String) As String
        game.TextBox1.Text = entry
        Return Dismiss(AddressOf game.Button2.PerformClick)
    End Function

    <Fact>
    Public Sub RoundWithinThirtySecondsGetsTheReward()
        Dim game = StartGame()
        ' The Integer is passed as the entry string. With answer 54, the box gets 55; Val gives 55
        ' > 54, so Label1 shows 太大 and no box opens.
        Assert.Null(Guess(game, game.answer + 1))
        Assert.Equal("太大", game.Label1.Text)
        Assert.Null(Guess(game, game.answer - 1))
        Assert.Equal("太小", game.Label1.Text)
        Assert.Contains("特別獎勵", Guess(game, game.answer))
        Assert.Equal("猜中了!", game.Label1.Text)
        Assert.False(game.Button2.Enabled)
    End Sub

    <Fact>
    Public Sub RightGuessAfterThirtySecondsGetsNoReward()
        Dim game = StartGame()
        ' Moving startTime 31 seconds back makes DateDiff return at least 31, which is above the
        ' 30-second limit, so the hit shows no box.
        game.startTime = Now.AddSeconds(-31)
        Assert.Null(Guess(game, game.answer))
        Assert.Equal("猜中了!", game.Label1.Text)
    End Sub

    <Fact>
    Public Sub NonNumberIsNotCounted()
        Dim game = StartGame()
        Assert.Equal("請輸入數字!", Guess(game, "abc"))
        Assert.Equal("", game.Label1.Text)
        Assert.True(game.Button2.Enabled)
    End Sub

    <Fact>
    Public Sub ClosingTheGameEndsForm1()
        Dim game = StartGame(), form1 = Forms.Form1
        game.Close()
        ' Form2's FormClosed handler closes Form1, and closing a form that was shown with Show
        ' disposes it, even while it is hidden.
        Assert.True(form1.IsDisposed)
    End Sub
End Class
