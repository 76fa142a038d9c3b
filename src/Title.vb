''' <summary>
''' Shows the title dialog: Load slides in a word's letters one at a time, then reveals the start
''' button. The button sets NextStep before closing, so FormClosed returns to the game; any other
''' close ends the program.
''' </summary>
Public Class Title

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        NextStep = True
        Me.Close()
    End Sub

    Private Sub Title_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not (NextStep) Then End
    End Sub

    Private Sub Title_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim S1 As String
        Dim S2 As String
        Dim Ct As Integer
        S2 = ""
        Button1.Visible = False : Label3.Visible = False : Label2.Text = ""
        Me.Show()
        Label5.Text = "ハイスコア : " & HiScore & "点"
        Application.DoEvents()

        S1 = "NOZOMI"

        'カーソル

        For Ct = 1 To S1.Length
            Label4.Text = S1.Substring(Ct - 1, 1)
            ' Each letter slides left from x 350 in 20-pixel steps and stops at the last position
            ' not below Ct*30+20; the first letter ends at 50, the second at 90.
            For i = 350 To Ct * 30 + 20 Step -20
                Label4.Location = New Point(i, 40) : Label4.Visible = True
                Wait(2)
            Next
            S2 = S2 & S1.Substring(Ct - 1, 1) & " "
            My.Computer.Audio.Play("nsnd1.wav") : Label2.Text = S2
        Next

        Label4.Text = "" : Label3.Visible = True : Button1.Visible = True
    End Sub
End Class
