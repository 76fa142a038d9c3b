' Runs the game: Main sets up once, then loops through the title dialog, a five-stage round and
' the game-over screen. Each stage picks two speeds, DispWindow scrolls a random three-letter
' board across TrainWindow, and InputWords checks the typed answer and scores it, with module
' fields carrying state between the forms.
Imports System.Threading
Module Nozomi
    Public NextStep As Boolean '次の画面へ
    Public MySpeed As Integer
    Public BoardSpeed As Integer
    Public BoardString As String '駅名
    Public KaitouString As String '解答
    Public Points As Integer
    Public HiScore As Integer
    Public TrainName(6) As String '電車名

    ''' <summary>
    ''' The loop has no exit of its own; the program stops when a form calls End.
    ''' </summary>
    Sub Main() '最初
        Init()
        Do
            TitleScreen()
            Game()
            Over()
        Loop
    End Sub

    Sub Init()
        Randomize()
        TrainName(0) = "停車中の電車(0Km/h)"
        TrainName(1) = "山手線(60Km/h)"
        TrainName(2) = "湘南新宿ライン(120Km/h)"
        TrainName(3) = "特急はくたか(160Km/h)"
        TrainName(4) = "新幹線ひかり号(220Km/h)"
        TrainName(5) = "新幹線のぞみ号(270Km/h)"
        TrainName(6) = "新幹線はやて号(300Km/h)"
        HiScore = 0
    End Sub

    Sub DispWindow()
        Dim mSp As Integer
        Dim UpDown As Boolean
        'Windowを表示
        mSp = TrainWindow.Width / (30 / (MySpeed + BoardSpeed))
        TrainWindow.lblMaruBatu.Visible = False
        TrainWindow.lblPoints.Visible = False
        If Rnd < 0.5 Then UpDown = True Else UpDown = False
        ' Rnd is below 1, so each Int(Rnd * 26) is 0 to 25 and each character is an upper-case
        ' letter from A to Z.
        BoardString = Chr(65 + Int(Rnd * 26)) & _
                      Chr(65 + Int(Rnd * 26)) & _
                      Chr(65 + Int(Rnd * 26))
        'ラベル
        TrainWindow.Label1.Top = (TrainWindow.Height - TrainWindow.Label1.Height) \ 3
        TrainWindow.Label1.Left = TrainWindow.Width
        TrainWindow.Show()
        For i = 3 To 0 Step -1
            My.Computer.Audio.Play("nsnd1.wav")
            TrainWindow.lbl3210.Text = Trim(i)
            TrainWindow.lbl3210.Visible = True
            Wait(50)
        Next
        TrainWindow.lbl3210.Visible = False
        Wait(Int(Rnd * 400) + 100)

        TrainWindow.Label1.Text = BoardString
        If UpDown Then
            ' MySpeed is at least 1, so no division here is by zero. With MySpeed 2 and BoardSpeed
            ' 1, mSp is a tenth of the window width and the label moves about 20 steps, two window
            ' widths, plus enough steps to clear its own width.
            For i = 0 To (60 / (MySpeed + BoardSpeed)) + (TrainWindow.Label1.Width / mSp) + 1
                TrainWindow.Label1.Left -= mSp
                Wait(2)
            Next
            TrainWindow.Label1.Left -= TrainWindow.Label1.Width

        Else
            TrainWindow.Label1.Left = -TrainWindow.Label1.Width
            For i = 0 To (60 / (MySpeed + BoardSpeed)) + (TrainWindow.Label1.Width / mSp) + 1
                TrainWindow.Label1.Left += mSp
                Wait(2)
            Next
        End If
        TrainWindow.Label1.Left += TrainWindow.Label1.Width
    End Sub

    Sub InputWords()
        Dim P As Integer
        P = 0
        ' IWForm sets KaitouString on its third letter and otherwise ends the program, so the
        ' comparison sees this stage's answer.
        IWForm.ShowDialog() : TrainWindow.Label1.Location = New Point(8, 12)
        If KaitouString = BoardString Then
            My.Computer.Audio.Play("nsnd2.wav")
            TrainWindow.lblMaruBatu.Text = "○"
            ' The score is MySpeed times BoardSpeed plus one, so a standing board still pays:
            ' MySpeed 3 with BoardSpeed 0 gives 3, and 6 with 6 gives 42.
            P = MySpeed * (BoardSpeed + 1) : Points += P
        Else
            TrainWindow.lblMaruBatu.Text = "×"
            My.Computer.Audio.Play("nsnd3.wav")
        End If
        TrainWindow.lblPoints.Text = "得点:" & P & "点" & vbCrLf & "合計:" & Points & "点"
        TrainWindow.lblMaruBatu.Visible = True
        TrainWindow.lblPoints.Visible = True
        Wait(150)
    End Sub

    Sub Game()
        Dim Ct As Integer
        Points = 0
        For Ct = 1 To 5
            ' Speeds index TrainName: the player's train moves (1 to 6), the board's may stand (0 to 6).
            MySpeed = Int(Rnd * UBound(TrainName)) + 1 : BoardSpeed = Int(Rnd * TrainName.Length)
            TrainWindow.Text = "NOZOMI -Stage" & Ct & "- " & TrainName(MySpeed) & " ⇔ " & TrainName(BoardSpeed) : TrainWindow.Show()
            DispWindow()
            InputWords()
        Next
    End Sub

    Sub TitleScreen()
        NextStep = False
        Title.ShowDialog()
    End Sub

    Sub Over()
        Dim S As String
        S = "終了..."
        ' Only a strictly higher total replaces HiScore, which Init sets once and later rounds
        ' keep.
        If Points > HiScore Then
            HiScore = Points
            S += vbCrLf & "ハイスコア更新!"
        End If
        TrainWindow.lblPoints.SendToBack() : TrainWindow.lblMaruBatu.SendToBack()
        TrainWindow.Label2.Text = S : TrainWindow.Label2.Visible = True
        Wait(400) : TrainWindow.Label2.Visible = False
        TrainWindow.Hide()
    End Sub


    ''' <summary>
    ''' Sleeps T times for 10 ms, calling DoEvents each time so forms repaint and key presses reach
    ''' their handlers; Wait(50) pauses about half a second.
    ''' </summary>
    Sub Wait(ByVal T As Integer)
        Dim Ct As Integer
        For Ct = 1 To T
            Thread.Sleep(10)
            Application.DoEvents()
        Next
    End Sub

End Module
