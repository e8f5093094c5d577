''' <summary>
''' Plays a number-guessing round. Button1 draws answer, clears the entry and hint, enables Button2
''' and stamps startTime. Button2 then hints too big or too small in Label1; a hit disables Button2
''' and shows a reward box when made within 30 seconds. Closing this form closes Form1.
''' </summary>
Public Class Form2
    Friend answer As Integer
    Friend startTime As Date

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Randomize()
        ' Int(Rnd() * 100) is 0 to 99, so answer runs from 1 to 100; for example, Rnd 0.537 gives
        ' 53 + 1 = 54.
        answer = Int(Rnd() * 100) + 1
        TextBox1.Text = ""
        Label1.Text = ""
        Button2.Enabled = True
        startTime = Now
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not IsNumeric(TextBox1.Text) Then
            MsgBox("請輸入數字!", MsgBoxStyle.Exclamation)
        ElseIf Val(TextBox1.Text) > answer Then
            Label1.Text = "太大"
        ElseIf Val(TextBox1.Text) < answer Then
            Label1.Text = "太小"
        Else
            Label1.Text = "猜中了!"
            Button2.Enabled = False
            If DateDiff(DateInterval.Second, startTime, Now) <= 30 Then
                MsgBox("30秒內猜到, 有特別獎勵!!", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.Close()
    End Sub
End Class
