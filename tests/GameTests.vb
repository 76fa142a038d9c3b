Imports Nozomi.Nozomi

' One class: the program's default forms belong to the thread that runs it.
Public Class GameTests

    ''' <summary>
    ''' Shortens the fully qualified path to the program's default form instances, which the tests
    ''' read and replace.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Global.Nozomi.My.MyProject.MyForms
        Get
            Return Global.Nozomi.My.MyProject.Forms
        End Get
    End Property

    ' Types the keys into IWForm each time it becomes active, as a player would.
    Private Shared Sub TypeWhenAsked(ByVal keys As Func(Of String))
        Forms.IWForm = Nothing ' a new dialog, without an earlier test's typing
        ' keys() runs on each activation rather than once here, so the typed answer can depend on
        ' state changed by earlier prompts.
        AddHandler Forms.IWForm.Activated, Sub() SendKeys.Send(keys())
    End Sub

    <Fact>
    Public Sub AnswerIsJudgedAndScored()
        BoardString = "QRS" : KaitouString = "" : MySpeed = 2 : BoardSpeed = 3 : Points = 5
        ' The first prompt types "q1Rs", which the asserts expect stored as "QRS". After that,
        ' KaitouString is "QRS", so the second prompt types "xyz".
        TypeWhenAsked(Function() If(KaitouString = "QRS", "xyz", "q1Rs"))
        InputWords()
        Assert.Equal("QRS", KaitouString)
        Assert.Equal("○", Forms.TrainWindow.lblMaruBatu.Text)
        ' 8 points is MySpeed 2 × (BoardSpeed 3 + 1), and added to the earlier 5 it makes 13.
        Assert.Equal(13, Points)
        Assert.Equal("得点:8点" & vbCrLf & "合計:13点", Forms.TrainWindow.lblPoints.Text)

        ' A wrong answer scores 0 and leaves the total unchanged.
        InputWords()
        Assert.Equal("XYZ", KaitouString)
        Assert.Equal("×", Forms.TrainWindow.lblMaruBatu.Text)
        Assert.Equal(13, Points)
        Assert.Equal("得点:0点" & vbCrLf & "合計:13点", Forms.TrainWindow.lblPoints.Text)
    End Sub

    <Fact>
    Public Sub RoundOfFiveStagesScoresByTheTrains()
        Dim stages As New List(Of Tuple(Of Integer, Integer, String, String))
        Init()
        TypeWhenAsked(Function()
                          ' Captures each stage's trains, window title and board word at the
                          ' moment the player is asked, then types the board word so every stage
                          ' is answered correctly.
                          stages.Add(Tuple.Create(MySpeed, BoardSpeed, Forms.TrainWindow.Text, BoardString))
                          Return BoardString
                      End Function)
        Game()
        Assert.Equal(5, stages.Count)
        For Each stage In stages
            Assert.InRange(stage.Item1, 1, 6)
            ' BoardSpeed may be 0, while MySpeed is at least 1.
            Assert.InRange(stage.Item2, 0, 6)
            Assert.Contains(TrainName(stage.Item1) & " ⇔ " & TrainName(stage.Item2), stage.Item3)
            Assert.Matches("^[A-Z]{3}$", stage.Item4)
        Next
        ' The check holds only if Init starts Points at 0, with each stage adding MySpeed ×
        ' (BoardSpeed + 1).
        Assert.Equal(stages.Sum(Function(stage) stage.Item1 * (stage.Item2 + 1)), Points)
    End Sub

    <Fact>
    Public Sub OverKeepsOnlyAHigherTotal()
        ' A total equal to the high score does not replace it.
        HiScore = 20 : Points = 20
        Over()
        Assert.Equal(20, HiScore)
        Assert.Equal("終了...", Forms.TrainWindow.Label2.Text)

        Points = 21
        Over()
        Assert.Equal(21, HiScore)
        Assert.Equal("終了..." & vbCrLf & "ハイスコア更新!", Forms.TrainWindow.Label2.Text)
        Assert.False(Forms.TrainWindow.Visible)
    End Sub

    <Fact>
    Public Sub TitleStartsTheGameOnceTheLettersLand()
        Dim startVisible As Boolean, scoreShown As String = Nothing, nameShown As String = Nothing
        HiScore = 42
        AddHandler Forms.Title.Shown, Sub()
                                          startVisible = Forms.Title.Button1.Visible
                                          scoreShown = Forms.Title.Label5.Text
                                          nameShown = Forms.Title.Label2.Text
                                          ' Starts the game from Shown, after the test has
                                          ' recorded what the title screen displays.
                                          Forms.Title.Button1.PerformClick()
                                      End Sub
        TitleScreen()
        Assert.True(NextStep)
        Assert.True(startVisible)
        Assert.Equal("ハイスコア : 42点", scoreShown)
        Assert.Equal("N O Z O M I ", nameShown)
    End Sub
End Class
