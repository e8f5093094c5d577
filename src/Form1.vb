''' <summary>
''' Runs a dodge-the-button screen. Loading it starts a background sound, Button1 jumps by a random
''' offset whenever the pointer enters it, and clicking Button1 shows a message, hides this form and
''' opens Form2. Button2 moves Button1 back to a fixed point.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        My.Computer.Audio.Play(My.Resources._6701601, AudioPlayMode.Background)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("既然你咁都禁到," & vbCrLf & "一於俾你玩啦!", MsgBoxStyle.Information)
        Me.Hide()
        Form2.Show()
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Dim x, y As Integer
        Dim loc As Point
        ' Int(Rnd() * 25) + 1 gives 1 to 25, so the button only moves right and down. For example,
        ' Rnd() = 0.5 gives 12 + 1 = 13.
        x = Int(Rnd() * 25) + 1
        y = Int(Rnd() * 25) + 1
        ' No bound check is applied, so repeated entries can carry the button past the form's
        ' edge.
        loc.X = Button1.Location.X + x
        loc.Y = Button1.Location.Y + y
        Button1.Location = loc
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim loc As Point
        ' Puts Button1 back at its designer location; change both together.
        loc.X = 94
        loc.Y = 148
        Button1.Location = loc
    End Sub
End Class
