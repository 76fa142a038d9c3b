''' <summary>
''' Reads a three-letter answer from the keyboard, each letter filling the next of three labels as
''' Loct steps from 1 to 3; the result goes to KaitouString and the form closes.
''' </summary>
Public Class IWForm
    Dim S1 As String
    Dim Loct As Integer
    Private Sub IWForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the form before all three letters are typed ends the whole program instead of
        ' returning an answer.
        If S1.Length < 3 Then
            End
        End If
    End Sub

    Private Sub IWForm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim K1 As String
        K1 = UCase(e.KeyChar)
        If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ", K1) = 0 Then Exit Sub
        Select Case Loct
            Case 1 '先頭
                lblW1.Text = K1
                Loct = 2
                S1 = K1
            Case 2
                lblW2.Text = K1
                Loct = 3
                S1 = S1 & K1
            Case 3
                lblW3.Text = K1
                ' Loct 0 matches no case, so any further keys are ignored while the form waits to
                ' close.
                Loct = 0
                S1 = S1 & K1
                KaitouString = S1
                Wait(50) '入力時間少し
                Me.Close()
        End Select
    End Sub

    Private Sub IWForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        S1 = ""
        lblW1.Text = ""
        lblW2.Text = ""
        lblW3.Text = ""
        Loct = 1
    End Sub
End Class
