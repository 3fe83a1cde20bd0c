''' <summary>
''' Tests drive Form1 the way a player would, through the Play helpers. Open shows a new form, and
''' Confirmed answers the Button2 start box, fills in Amy and 女, and presses Button5. Easy then
''' picks level 1, pins the secret in Label1 and sets the upper hint in Label3 to Far, and Turn
''' types an entry and clicks Button1. Answer records and closes every message box an action opens.
''' Each test builds its own form in a Using block and follows the order the form requires: start,
''' then confirm, then a level, then turns. Many tests overwrite label texts to fix values the game
''' would otherwise draw at random.
''' </summary>
Public Class GameTests

    <Fact>
    Sub StartCreatesForm1AsTheMainWindow()
        ' MainWindow runs My.Application's OnCreateMainForm, so this checks the form exactly as
        ' the program creates it at start.
        Using f = New Started().MainWindow()
            Assert.Equal(".", f.Text)
            ' Label2 is the lower hint, Label7 the tries left and Label8 the seconds left; later
            ' tests trace how each of them changes.
            Assert.Equal({"歡迎遊戲", "1", "?", "10", "30"}, {f.Label16.Text, f.Label2.Text, f.Label13.Text, f.Label7.Text, f.Label8.Text})
            ' Or on Booleans passes only if all four controls are disabled before the start button
            ' is pressed.
            Assert.False(f.TextBox2.Enabled Or f.ComboBox1.Enabled Or f.DateTimePicker1.Enabled Or f.RadioButton1.Enabled)
            Assert.Equal({"排行榜", "1", "2", "3"}, {f.Label30.Text, f.Label27.Text, f.Label28.Text, f.Label29.Text})
        End Using
    End Sub

    <Fact>
    Sub StartGameShowsTheRulesAndUnlocksThePlayer()
        Using f = Open()
            ' Single also asserts that starting opens exactly one box.
            Dim boxes = Answer(AddressOf f.Button2.PerformClick)
            Assert.Contains("有時間規定30秒內和只有10次機會", boxes.Single())
            Assert.True(f.TextBox2.Enabled And f.ComboBox1.Enabled And f.DateTimePicker1.Enabled And f.Button5.Enabled And f.Button4.Enabled)
            ' Wait pumps messages so the form's timers run, and it fails unless Label16 changes
            ' colour within ten seconds.
            Wait(Function() f.Label16.ForeColor <> Color.Black)
        End Using
    End Sub

    <Fact>
    Sub ConfirmLocksThePlayerAndOpensTheLevels()
        Using f = Confirmed()
            Assert.False(f.TextBox2.Enabled Or f.ComboBox1.Enabled Or f.Button5.Enabled)
            Assert.True(f.RadioButton1.Enabled And f.RadioButton2.Enabled And f.RadioButton3.Enabled)
        End Using
    End Sub

    <Theory>
    <InlineData("", "", "請輸入你的名字,請你選擇的性別")>
    <InlineData("Amy", "", "請你選擇的性別")>
    <InlineData("", "女", "請輸入你的名字")>
    Sub ConfirmNamesWhatIsMissing(name As String, gender As String, message As String)
        Using f = Open()
            Answer(AddressOf f.Button2.PerformClick)
            f.TextBox2.Text = name
            f.ComboBox1.Text = gender
            Assert.Equal(message, Answer(AddressOf f.Button5.PerformClick).Single())
            Assert.True(f.Button5.Enabled)
            Assert.False(f.RadioButton1.Enabled)
        End Using
    End Sub

    <Theory>
    <InlineData(1, "Label3", 29)>
    <InlineData(2, "Label11", 49)>
    <InlineData(3, "Label12", 99)>
    Sub LevelDrawsTheSecretAndStartsTheClock(level As Integer, upper As String, top As Integer)
        Using f = Confirmed()
            Pick(f, level)
            ' For level 2, for example, the secret falls between 2 and 49, and Label11 shows 50.
            Assert.InRange(CInt(f.Label1.Text), 2, top)
            Assert.Equal(top + 1, CInt(f.Controls(upper).Text))
            Assert.True(f.Controls(upper).Visible And f.TextBox1.Enabled And f.Button1.Enabled And f.Timer1.Enabled)
            ' Picking a level hides the other two choices.
            Assert.Equal(1, {f.RadioButton1, f.RadioButton2, f.RadioButton3}.Count(Function(r) r.Visible))
        End Using
    End Sub

    <Fact>
    Sub TurnLetsTheComputerGuessThenJudgesTheEntry()
        Using f = Easy("10")
            ' No box opens: Far keeps the computer's guess away from 10, and the entry 5 misses.
            Assert.Empty(Turn(f, "5"))
            ' The computer's guess lowers the upper hint unless it is 1.
            Assert.True(f.Label17.Text = "1" Or f.Label17.Text = f.Label3.Text)
            ' The entry 5 is below 10, so it becomes the lower hint and the tries drop from 10 to
            ' 9.
            Assert.Equal({"太小", "5", "9"}, {f.Label5.Text, f.Label2.Text, f.Label7.Text})
            ' The computer's guess may have lowered Label3, so it is reset before the next turn;
            ' the entry 100 then becomes the upper hint and the tries drop to 8.
            f.Label3.Text = Far
            Turn(f, "100")
            Assert.Equal({"太大", "100", "8"}, {f.Label5.Text, f.Label3.Text, f.Label7.Text})
        End Using
    End Sub

    <Fact>
    Sub BlankEntryIsAnErrorAtNoCost()
        Using f = Easy("10")
            Assert.Empty(Turn(f, ""))
            ' A blank entry opens no box and uses no try.
            Assert.Equal({"錯誤", "10"}, {f.Label5.Text, f.Label7.Text})
            Assert.True(f.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Sub EntryWithTrailingTextCountsAsItsNumber()
        Using f = Easy("100")
            Turn(f, "12abc")
            Assert.Equal({"太小", "12"}, {f.Label5.Text, f.Label2.Text})
            f.Label3.Text = Far
            Turn(f, "20")
            ' The entry 20 is above the earlier 12, so the lower hint rises to 20.
            Assert.Equal({"太小", "20", "8"}, {f.Label5.Text, f.Label2.Text, f.Label7.Text})
        End Using
    End Sub

    <Theory>
    <InlineData(2, "Label11", "Label12")>
    <InlineData(3, "Label12", "Label11")>
    Sub ComputerGuessesWithinItsLevelAndPassesOnAHint(level As Integer, own As String, other As String)
        Using f = Confirmed()
            Pick(f, level)
            ' Only 1, the lower hint, lies within this level's range.
            f.Controls(own).Text = "1" : f.Controls(other).Text = Far : f.Label1.Text = "5"
            Assert.Empty(Turn(f, ""))
            Assert.Equal({"1", "5"}, {f.Label17.Text, f.Label1.Text})
            Assert.True(f.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Sub WinShowsThePictureAndRecordsTheBoard()
        Using f = Easy("10")
            ' An earlier win with 3 seconds left: 25 ranks above it as a number, not as text.
            f.Label8.Text = "25" : f.Label21.Text = "3"
            ' The win box joins the name, gender, date and message with line feeds.
            Dim boxes = Turn(f, "10")
            Assert.Equal("Amy" & vbLf & "女" & vbLf & f.DateTimePicker1.Text & vbLf & "恭喜!估對了,遊戲結束.", boxes.Single())
            Assert.True(f.PictureBox1.Visible And f.Button2.Enabled)
            Assert.Equal(Color.Yellow, f.Label1.ForeColor)
            ' Label21 and Label24 hold the first place's seconds and name, which now belong to
            ' this win.
            Assert.Equal({"25", "Amy"}, {f.Label21.Text, f.Label24.Text})
        End Using
    End Sub

    <Fact>
    Sub ComputerGuessingTheSecretOnHardEndsTheRound()
        Using f = Confirmed()
            Pick(f, 3)
            ' Only 1 is possible, and it lies above the lower hint, 0.
            f.Label2.Text = "0" : f.Label12.Text = "1" : f.Label1.Text = "1"
            ' On level 3, a computer guess equal to the secret ends the round as a loss.
            Assert.Contains("你輸了", Turn(f, "").Single())
            Assert.Equal(Color.Yellow, f.Label1.ForeColor)
            Assert.True(f.Button3.Visible)
            ' Only retry, Button3, stays open after the loss.
            Assert.False(f.Button1.Enabled Or f.Button2.Enabled)
        End Using
    End Sub

    <Fact>
    Sub EntryEqualToTheComputersGuessIsATie()
        Using f = Confirmed()
            f.RadioButton1.Checked = True
            ' The computer can only guess 1.
            f.Label3.Text = "1" : f.Label1.Text = "5"
            ' The entry 1 matches the computer's guess but not the secret 5; answering No clears
            ' the name and re-enables Button2.
            Assert.Contains("平手", Turn(f, "1", DialogResult.No).Single())
            Assert.True(f.Button2.Enabled)
            Assert.False(f.Button3.Visible)
            Assert.Equal("", f.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Sub RunningOutOfTriesEndsTheRound()
        Using f = Easy("10")
            ' With one try left, this miss uses the last one.
            f.Label7.Text = "1"
            Assert.Contains("沒有機會", Turn(f, "5", DialogResult.No).Single())
            Assert.True(f.Button2.Enabled)
            Assert.Equal("10", f.Label7.Text)
            ' A new session can pick the same level again.
            Answer(AddressOf f.Button2.PerformClick)
            f.TextBox2.Text = "Bob"
            f.Button5.PerformClick()
            f.RadioButton1.Checked = True
            Assert.True(f.Button1.Enabled And f.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Sub CountdownReachingZeroEndsTheRound()
        Using f = Confirmed()
            ' With 1 second left, the first countdown step reaches zero.
            f.Label8.Text = "1"
            ' The time-up box opens from Timer1 while Wait pumps messages, so the level pick and
            ' the wait both run inside Answer.
            Dim boxes = Answer(Sub()
                                   f.RadioButton1.Checked = True
                                   Wait(Function() f.Button2.Enabled)
                               End Sub, DialogResult.No)
            Assert.Contains("時間到", boxes.Single())
            Assert.Equal("30", f.Label8.Text)
        End Using
    End Sub

    <Fact>
    Sub RetryOpensTheLevelsAgain()
        Using f = Easy("10")
            f.Label7.Text = "1"
            ' This box gets the default Yes, unlike the No in RunningOutOfTriesEndsTheRound.
            Turn(f, "5")
            f.Button3.PerformClick()
            Assert.True(f.RadioButton1.Enabled And f.RadioButton2.Enabled And f.RadioButton3.Enabled)
            Assert.False(f.Button3.Visible)
            ' Retry restores 10 tries and 30 seconds.
            Assert.Equal({"10", "30"}, {f.Label7.Text, f.Label8.Text})
            f.RadioButton1.Checked = True
            Assert.True(f.Button1.Enabled And f.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Sub HowToPlayShowsTheRules()
        Using f = Confirmed()
            Assert.Contains("有時間規定30秒內和只有10次機會", Answer(AddressOf f.Button4.PerformClick).Single())
        End Using
    End Sub

    <Fact>
    Sub ChangingTheDateBoundsIt()
        Using f = Open()
            ' Setting a date leaves the picker bounded from 2012-01-01 to 2050-12-31.
            f.DateTimePicker1.Value = New Date(2020, 5, 1)
            Assert.Equal(New Date(2012, 1, 1), f.DateTimePicker1.MinDate)
            Assert.Equal(New Date(2050, 12, 31), f.DateTimePicker1.MaxDate)
        End Using
    End Sub

End Class
