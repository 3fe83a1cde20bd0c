''' <summary>
''' Runs a number-guessing game in which the player and the computer both try to find a secret
''' number, keeping all game state in the form's controls rather than in fields. Button2 opens a
''' session and Button5 checks and locks the name and gender. Checking a level radio button then
''' draws the secret into Label1, sets the bounds and starts the Timer1 countdown. Each Button1
''' click first lets the computer guess between 1 and the level's current upper bound, then judges
''' the player's entry, narrowing the shared lower bound in Label2 and the upper bound labels. A
''' win, a loss, a tie, running out of chances or the countdown reaching zero ends the round: Yes
''' leaves Button3 to retry a level, and No closes the session. Label7 counts chances, Label8 counts
''' down, and Timer2 recolours Label16 until the session closes.
''' </summary>
Public Class Form1

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Timer2 only animates Label16's colour; the countdown is Timer1, which starts later when
        ' a level is checked.
        Timer2.Start()
        Button2.Enabled = False
        Button4.Enabled = True
        TextBox2.Enabled = True
        Button5.Enabled = True
        PictureBox1.Visible = False
        My.Computer.Audio.Stop()
        ' Name, gender, date and the confirm button open here, and Button5 locks them again once
        ' both name and gender are filled in.
        ComboBox1.Enabled = True
        Button3.Visible = False
        ' Label8 holds the countdown as text; every handler reads it back with Val, so it must
        ' stay numeric.
        Label8.Text = 30
        MsgBox("開始遊戲後,請輸入你的名字和選擇你的性別," & vbCrLf &
               "再選擇難度,和電腦一起猜數字如果你猜中遊戲便會結束,可以選擇再次嘗試" & vbCrLf &
               "有時間規定30秒內和只有10次機會", MsgBoxStyle.Information, "遊戲說明")

        DateTimePicker1.Enabled = True
        Label17.Enabled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim computerGuess As UInt32
        Dim tieAnswer As UInt32
        Dim noTriesAnswer As UInt32
        Dim lossAnswer As UInt32
        ' Val returns 0 for empty or non-numeric text and reads only a leading number. So "12abc"
        ' counts as 12, and a blank or negative entry counts as 0 and fails the lower-bound check.
        Dim num As UInt32 = Math.Max(Val(TextBox1.Text), 0)
        ' The labels are converted once, here, so these locals keep the bounds as they were before
        ' this click even after the branches below rewrite the labels. Each label must hold
        ' numeric text, because non-numeric or negative text makes the UInt32 conversion throw.
        ' num itself is Val's Double rounded on conversion, so an entry of 12.6 counts as 13.
        Dim secret As UInt32 = Label1.Text
        Dim lowerHint As UInt32 = Label2.Text
        Dim easyUpperHint As UInt32 = Label3.Text
        Dim normalUpperHint As UInt32 = Label11.Text
        Dim hardUpperHint As UInt32 = Label12.Text
        Dim playerName As String = TextBox2.Text


        ' The computer moves before the player's guess is judged. The checks after these three
        ' level branches run in the same click whatever the computer's guess did.
        If RadioButton2.Checked Then
            Randomize()
            ' Int(Rnd() * n) + 1 yields 1..n; with n = 50 and Rnd() = 0.999 the guess is 50.
            computerGuess = Int(Rnd() * normalUpperHint) + 1
            ' Label17 shows the computer's guess until a round ends and clears it.
            Label17.Text = computerGuess
            ' Each comparison converts the label text to a number. A guess between the lower bound
            ' and the secret raises Label2, and a guess between the secret and the upper bound
            ' lowers Label11, so both sides narrow one shared range. The empty branches let
            ' out-of-range guesses change nothing. Example: bounds 1 and 50, secret 20, guess 12
            ' sets Label2 to 12.
            If computerGuess > Label2.Text And computerGuess < Label1.Text Then : Label2.Text = computerGuess
            ElseIf computerGuess < Label11.Text And computerGuess > Label1.Text Then : Label11.Text = computerGuess
            ElseIf computerGuess > Label11.Text Then
            ElseIf computerGuess < Label2.Text Then
            ElseIf computerGuess = Label1.Text Then
                ' A guess equal to the secret ends the round as a loss for the player.
                Label1.Text = computerGuess
                ' Every round end sets Label1 yellow, and each level handler sets it back to
                ' black.
                Label1.ForeColor = Color.Yellow

                ' The controls are reset after this prompt whatever the answer. lossAnswer only
                ' decides whether the session is closed as well.
                Timer1.Stop()
                ' The message is the name, gender and date text joined directly, followed by the
                ' prompt. MsgBox returns the button pressed, which is compared with vbNo below.
                lossAnswer = MsgBox(TextBox2.Text & ComboBox1.Text & DateTimePicker1.Text & "你輸了,你是否再嘗試", MsgBoxStyle.YesNo, "遊戲結束")
                ' On Yes the session stays open. The level buttons stay visible but disabled until
                ' Button3 re-enables them, and Button4 stays usable.
                Button3.Visible = True
                RadioButton1.Visible = True
                RadioButton2.Visible = True
                RadioButton3.Visible = True
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False

                Label13.Visible = True
                Label11.Visible = False
                Label12.Visible = False
                Button4.Enabled = True
                Label5.Text = ""
                TextBox1.Enabled = False
                Button1.Enabled = False
                Label7.Text = 10
                Label8.Text = 30
                Button5.Enabled = False
                TextBox2.Enabled = False
                My.Computer.Audio.Stop()
                Label17.Text = ""

                ' No also clears the name, re-enables Button2 and stops Timer2, so the next game
                ' must start again from Button2.
                If lossAnswer = vbNo Then
                    Timer1.Stop()
                    RadioButton1.Visible = True
                    RadioButton2.Visible = True
                    RadioButton3.Visible = True
                    RadioButton1.Enabled = False
                    RadioButton2.Enabled = False
                    RadioButton3.Enabled = False
                    Button2.Enabled = True
                    Button3.Visible = False
                    Button5.Enabled = False
                    TextBox2.Enabled = False
                    TextBox2.Text = ""
                    Label13.Visible = True
                    Label11.Visible = False
                    Label12.Visible = False

                    Button4.Enabled = False
                    Label5.Text = ""
                    TextBox1.Enabled = False
                    Button1.Enabled = False
                    Label7.Text = 10
                    Label8.Text = 30
                    Label1.ForeColor = Color.Yellow
                    Timer2.Stop()
                    DateTimePicker1.Enabled = False
                    My.Computer.Audio.Stop()
                End If
            End If
        End If
        ' Same steps as the normal level, with Label12 as the upper bound.
        If RadioButton3.Checked Then
            Randomize()
            computerGuess = Int(Rnd() * hardUpperHint) + 1
            Label17.Text = computerGuess
            If computerGuess > Label2.Text And computerGuess < Label1.Text Then : Label2.Text = computerGuess
            ElseIf computerGuess < Label12.Text And computerGuess > Label1.Text Then : Label12.Text = computerGuess
            ElseIf computerGuess > Label12.Text Then
            ElseIf computerGuess < Label2.Text Then
            ElseIf computerGuess = Label1.Text Then
                Label1.Text = computerGuess
                Label1.ForeColor = Color.Yellow


                Timer1.Stop()
                lossAnswer = MsgBox(TextBox2.Text & ComboBox1.Text & DateTimePicker1.Text & "你輸了,你是否再嘗試", MsgBoxStyle.YesNo, "遊戲結束")

                Button3.Visible = True
                RadioButton1.Visible = True
                RadioButton2.Visible = True
                RadioButton3.Visible = True
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False
                Label13.Visible = True
                Label11.Visible = False
                Label12.Visible = False
                Button4.Enabled = True
                Label5.Text = ""
                TextBox1.Enabled = False
                Button1.Enabled = False
                Label7.Text = 10
                Label8.Text = 30
                Button5.Enabled = False
                TextBox2.Enabled = False
                My.Computer.Audio.Stop()
                Label17.Text = ""

                If lossAnswer = vbNo Then
                    Timer1.Stop()
                    RadioButton1.Visible = True
                    RadioButton2.Visible = True
                    RadioButton3.Visible = True
                    RadioButton1.Enabled = False
                    RadioButton2.Enabled = False
                    RadioButton3.Enabled = False
                    Button2.Enabled = True
                    Button3.Visible = False
                    Button5.Enabled = False
                    TextBox2.Enabled = False
                    TextBox2.Text = ""
                    Label13.Visible = True
                    Label11.Visible = False
                    Label12.Visible = False

                    Button4.Enabled = False
                    Label5.Text = ""
                    TextBox1.Enabled = False
                    Button1.Enabled = False
                    Label7.Text = 10
                    Label8.Text = 30
                    Label1.ForeColor = Color.Yellow
                    Timer2.Stop()
                    DateTimePicker1.Enabled = False
                    My.Computer.Audio.Stop()
                End If
            End If
        End If
        ' Same steps as the other levels, with Label3 as the upper bound. Guesses below the secret
        ' that do not raise Label2 end in the empty branch that follows.
        If RadioButton1.Checked Then
            Randomize()
            computerGuess = Int(Rnd() * easyUpperHint) + 1
            Label17.Text = computerGuess
            If computerGuess > Label2.Text And computerGuess < Label1.Text Then : Label2.Text = computerGuess
            ElseIf computerGuess < Label3.Text And computerGuess > Label1.Text Then : Label3.Text = computerGuess
            ElseIf computerGuess < Label1.Text Then
            ElseIf computerGuess > Label3.Text Then
            ElseIf computerGuess < Label2.Text Then
            ElseIf computerGuess = Label1.Text Then
                Label1.Text = computerGuess
                Label1.ForeColor = Color.Yellow


                Timer1.Stop()
                lossAnswer = MsgBox(TextBox2.Text & ComboBox1.Text & DateTimePicker1.Text & "你輸了,你是否再嘗試", MsgBoxStyle.YesNo, "遊戲結束")
                Button3.Visible = True
                RadioButton1.Visible = True
                RadioButton2.Visible = True
                RadioButton3.Visible = True
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False
                Label13.Visible = True
                Label11.Visible = False
                Label12.Visible = False
                Button4.Enabled = True
                Label5.Text = ""
                TextBox1.Enabled = False
                Button1.Enabled = False
                Label7.Text = 10
                Label8.Text = 30
                Button5.Enabled = False
                TextBox2.Enabled = False
                My.Computer.Audio.Stop()
                Label17.Text = ""
                If lossAnswer = vbNo Then
                    Timer1.Stop()
                    RadioButton1.Visible = True
                    RadioButton2.Visible = True
                    RadioButton3.Visible = True
                    RadioButton1.Enabled = False
                    RadioButton2.Enabled = False
                    RadioButton3.Enabled = False
                    Button2.Enabled = True
                    Button3.Visible = False
                    Button5.Enabled = False
                    TextBox2.Enabled = False
                    TextBox2.Text = ""
                    Label13.Visible = True
                    Label11.Visible = False
                    Label12.Visible = False

                    Button4.Enabled = False
                    Label5.Text = ""
                    TextBox1.Enabled = False
                    Button1.Enabled = False
                    Label7.Text = 10
                    Label8.Text = 30
                    Label1.ForeColor = Color.Yellow
                    Timer2.Stop()
                    DateTimePicker1.Enabled = False
                    My.Computer.Audio.Stop()
                End If
            End If
        End If


        ' The range tests come first, so an entry below Label2 or above the checked level's upper
        ' bound shows 錯誤 and costs no chance. Example: easy level, bounds 1 and 30, secret 17. An
        ' entry of 40 shows 錯誤 and leaves Label7 unchanged, while 10 shows 太小, sets Label2 to 10
        ' and drops Label7 from 10 to 9. A too-big entry writes all three upper labels, so the
        ' bound of whichever level is in play narrows.
        If num < lowerHint Then : Label5.Text = "錯誤"
        ElseIf num > easyUpperHint And RadioButton1.Checked Then : Label5.Text = "錯誤"
        ElseIf num > normalUpperHint And RadioButton2.Checked Then : Label5.Text = "錯誤"
        ElseIf num > hardUpperHint And RadioButton3.Checked Then : Label5.Text = "錯誤"
        ElseIf num < secret Then : Label5.Text = "太小" : Label2.Text = num : Label7.Text = Val(Label7.Text) - 1
        ElseIf num > secret Then : Label5.Text = "太大" : Label3.Text = num : Label12.Text = num : Label11.Text = num : Label7.Text = Val(Label7.Text) - 1
        Else
            ' Label8 is not reset on this path, so the seconds left are still there for the
            ' scoreboard below. No retry prompt is shown: the session closes and Button2 is
            ' re-enabled.
            Label5.Text = "估中"
            My.Computer.Audio.Play(My.Resources.MS900069459, AudioPlayMode.Background) : Label1.Text = num
            Timer1.Stop()
            Button2.Enabled = True
            TextBox1.Enabled = False
            Button1.Enabled = False
            PictureBox1.Visible = True
            Label1.ForeColor = Color.Yellow
            MsgBox(TextBox2.Text & vbLf & ComboBox1.Text & vbLf & DateTimePicker1.Text & vbLf & "恭喜!估對了,遊戲結束.")
            RadioButton1.Visible = True
            RadioButton2.Visible = True
            RadioButton3.Visible = True
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            Label13.Visible = True
            Label11.Visible = False
            Label12.Visible = False
            Button4.Enabled = False
            Label17.Text = ""
            Label5.Text = ""
            ' The MsgBox above is modal, so the win sound plays while that message is open and is
            ' stopped here once it is closed.
            My.Computer.Audio.Stop()
            Timer1.Stop()
            Button2.Enabled = True
            TextBox1.Enabled = False
            Button1.Enabled = False
            ' Resetting chances here means the chances-used-up check later in this click cannot
            ' fire after a win.
            Label7.Text = 10
            Button5.Enabled = False
            TextBox2.Enabled = False
            TextBox2.Text = ""
            Timer2.Stop()
            DateTimePicker1.Enabled = False

            ' The board ranks by the seconds left on Label8. Rows pair Label21 with Label24,
            ' Label22 with Label25 and Label23 with Label26 as score and name. The name comes from
            ' playerName, read at the top, because the name box has already been cleared above. Val
            ' makes each test numeric, so 5 seconds ranks below 25.
            If Val(Label8.Text) > Label21.Text Then
                Label21.Text = Label8.Text
                Label24.Text = playerName
            ElseIf Val(Label8.Text) > Label22.Text And Val(Label8.Text) < Label21.Text Then
                Label22.Text = Label8.Text
                Label25.Text = playerName
            ElseIf Val(Label8.Text) > Label23.Text And Val(Label8.Text) < Label22.Text Then
                Label23.Text = Label8.Text
                Label26.Text = playerName
            End If

        End If
        '當玩家估中電腦所執子，則遊戲結束。
        If num = computerGuess = Label1.Text Then
            ' tieAnswer is set only here, so the No check below fires only after this tie prompt. It
            ' is a local and starts at 0 on each click.
            Timer1.Stop()
            ' The tie prompt resets the round the same way as the loss prompts, and its answer
            ' decides the close-session step below.
            tieAnswer = MsgBox(TextBox2.Text & ComboBox1.Text & DateTimePicker1.Text & "平手,你是否再嘗試", MsgBoxStyle.YesNo)

            Button3.Visible = True
            RadioButton1.Visible = True
            RadioButton2.Visible = True
            RadioButton3.Visible = True
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            Label13.Visible = True
            Label11.Visible = False
            Label12.Visible = False

            Button4.Enabled = True
            Label5.Text = ""
            TextBox1.Enabled = False
            Button1.Enabled = False
            Label7.Text = 10
            Label8.Text = 30
            Label1.ForeColor = Color.Yellow
            Button5.Enabled = False
            TextBox2.Enabled = False
            My.Computer.Audio.Stop()

        End If
        ' When no tie occurred tieAnswer is 0, which never equals vbNo (7).
        If tieAnswer = vbNo Then
            Timer1.Stop()
            RadioButton1.Visible = True
            RadioButton2.Visible = True
            RadioButton3.Visible = True
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            Label13.Visible = True
            Label11.Visible = False
            Label12.Visible = False

            Button4.Enabled = False
            Label5.Text = ""
            TextBox1.Enabled = False
            Button1.Enabled = False
            Label7.Text = 10
            Label8.Text = 30
            Button2.Enabled = True
            Button3.Visible = False
            Button5.Enabled = False
            TextBox2.Enabled = False
            TextBox2.Enabled = False
            TextBox2.Text = ""
            Label1.ForeColor = Color.Yellow
            Timer2.Stop()
            DateTimePicker1.Enabled = False
            My.Computer.Audio.Stop()

        End If
        '當玩家機會用盡時，除非選擇繼續比賽，否則遊戲結束。
        If Val(Label7.Text) = 0 Then
            ' Label7 starts at 10 and drops by one for each in-range wrong guess, so this fires on
            ' the tenth such guess.
            Timer1.Stop()
            noTriesAnswer = MsgBox(TextBox2.Text & ComboBox1.Text & DateTimePicker1.Text & "沒有機會,你是否再嘗試", MsgBoxStyle.YesNo, "遊戲結束")

            Button3.Visible = True
            RadioButton1.Visible = True
            RadioButton2.Visible = True
            RadioButton3.Visible = True
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            Label13.Visible = True
            Label11.Visible = False
            Label12.Visible = False

            Button4.Enabled = True
            Label5.Text = ""
            TextBox1.Enabled = False
            Button1.Enabled = False
            Label7.Text = 10
            Label8.Text = 30
            Label1.ForeColor = Color.Yellow
            Button5.Enabled = False
            TextBox2.Enabled = False
            My.Computer.Audio.Stop()

        End If
        ' noTriesAnswer, like tieAnswer, stays 0 unless the prompt above ran.
        If noTriesAnswer = vbNo Then
            Timer1.Stop()
            RadioButton1.Visible = True
            RadioButton2.Visible = True
            RadioButton3.Visible = True
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            Label13.Visible = True
            Label11.Visible = False
            Label12.Visible = False

            Button4.Enabled = False
            Label5.Text = ""
            TextBox1.Enabled = False
            Button1.Enabled = False
            Label7.Text = 10
            Label8.Text = 30
            Button2.Enabled = True
            Button3.Visible = False
            Button5.Enabled = False
            TextBox2.Enabled = False
            TextBox2.Enabled = False
            TextBox2.Text = ""
            Label1.ForeColor = Color.Yellow
            Timer2.Stop()
            DateTimePicker1.Enabled = False
            My.Computer.Audio.Stop()

        End If

        ' The entry is cleared after every click, whether the guess was judged or rejected.
        TextBox1.Text = ""
    End Sub
    '除了估中所執之數外，每估錯一次，機會減一。

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim timeUpAnswer As Integer
        ' Each tick removes one from Label8, and the round ends at 0, so a fresh 30 allows 30
        ' ticks.
        Label8.Text = Val(Label8.Text) - 1
        If Val(Label8.Text) = 0 Then
            Timer1.Stop()
            timeUpAnswer = MsgBox(TextBox2.Text & ComboBox1.Text & DateTimePicker1.Text & "時間到,你是否再嘗試", MsgBoxStyle.YesNo, "遊戲結束")

            Button3.Visible = True
            ' Button2 stays disabled on Yes so play goes on through Button3; only the No branch
            ' below re-enables it.
            Button2.Enabled = False
            Label8.Text = 30
            Label7.Text = 10
            Button1.Enabled = False
            TextBox1.Enabled = False
            Label5.Text = ""
            RadioButton1.Visible = True
            RadioButton2.Visible = True
            RadioButton3.Visible = True
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            Label13.Visible = True
            Label11.Visible = False
            Label12.Visible = False
            Label1.ForeColor = Color.Yellow
            Button5.Enabled = False
            TextBox2.Enabled = False
            My.Computer.Audio.Stop()
            If timeUpAnswer = vbNo Then
                Timer1.Stop()
                RadioButton1.Visible = True
                RadioButton2.Visible = True
                RadioButton3.Visible = True
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False
                Label13.Visible = True
                Label11.Visible = False
                Label12.Visible = False

                Button4.Enabled = False
                Label5.Text = ""
                TextBox1.Enabled = False
                Button1.Enabled = False
                Label7.Text = 10
                Label8.Text = 30
                Button2.Enabled = True
                Button3.Visible = False
                Label1.ForeColor = Color.Yellow
                Button5.Enabled = False
                TextBox2.Enabled = False
                TextBox2.Enabled = False
                TextBox2.Text = ""
                Timer2.Stop()
                DateTimePicker1.Enabled = False
                My.Computer.Audio.Stop()

            End If
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' CheckedChanged also fires when the button is unchecked, as Button3 and Button5 do, and
        ' this test keeps an uncheck from starting a round.
        If RadioButton1.Checked = True Then
            My.Computer.Audio.Play(My.Resources.童年, AudioPlayMode.Background)
            '遊戲中所執之數，以隨機產生為原則，易級之數須介於２至３０之間。
            Label3.Text = 30
            Label2.Text = 1
            ' Hiding the other two levels fixes the choice for the round; every round end shows
            ' them again.
            RadioButton2.Visible = False
            RadioButton3.Visible = False
            RadioButton1.Visible = True
            Label3.Visible = True
            Label13.Visible = False
            ' The countdown starts with the level, so time spent entering the name is not counted.
            Timer1.Start()
            Randomize()
            Dim secret As Integer
            ' Rnd() lies in [0,1), so Rnd() = 0 gives 2 and Rnd() = 0.5 gives Int(16) = 16.
            secret = Int(Rnd() * 28 + 2)
            Label1.Text = secret
            Button1.Enabled = True
            TextBox1.Enabled = True
            Button2.Enabled = False
            Label1.ForeColor = Color.Black
        End If
    End Sub


    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            My.Computer.Audio.Play(My.Resources.童年, AudioPlayMode.Background)
            '一般之數須介於２至５０之間。
            Label2.Text = 1
            ' Label11 is the normal level's upper bound; the player's too-big guesses and the
            ' computer's guesses lower it from here.
            Label11.Text = 50
            Label11.Visible = True
            Label13.Visible = False
            RadioButton1.Visible = False
            RadioButton3.Visible = False
            RadioButton2.Visible = True
            Randomize()
            Dim secret As Integer
            ' Rnd() = 0 gives 2, and Rnd() = 0.5 gives Int(26) = 26.
            secret = Int(Rnd() * 48 + 2)
            Label1.Text = secret
            Button1.Enabled = True
            TextBox1.Enabled = True
            Button2.Enabled = False
            Timer1.Start()
            Label1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            My.Computer.Audio.Play(My.Resources.童年, AudioPlayMode.Background)
            '困難之數須介於２至１００之間。
            Label2.Text = 1
            ' Label12 is the hard level's upper bound, narrowed the same way as the other levels'
            ' bounds.
            Label12.Text = 100
            Label12.Visible = True
            Label13.Visible = False
            RadioButton2.Visible = False
            RadioButton1.Visible = False
            RadioButton3.Visible = True
            Randomize()
            Dim secret As Integer
            ' Rnd() = 0 gives 2, and Rnd() = 0.5 gives Int(51) = 51.
            secret = Int(Rnd() * 98 + 2)
            Label1.Text = secret
            Button1.Enabled = True
            TextBox1.Enabled = True
            Button2.Enabled = False
            Timer1.Start()
            Label1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The text is the same as in Button2's handler, so a change to the rules text must be made
        ' in both places.
        MsgBox("開始遊戲後,請輸入你的名字和選擇你的性別," & vbCrLf &
                 "再選擇難度,和電腦一起猜數字如果你猜中遊戲便會結束,可以選擇再次嘗試" & vbCrLf &
                 "有時間規定30秒內和只有10次機會", MsgBoxStyle.Information, "遊戲說明")

    End Sub

    ''' <summary>
    ''' Retry resets the counters, re-enables the level buttons and clears the last choice, so a new
    ''' round starts from the level choice, the same level included. Name and gender are kept.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Label8.Text = Val(Label8.Text) - 1
        ' Timer1 stops here and restarts only when a level is checked again.
        Timer1.Stop()
        Button2.Enabled = False
        Label8.Text = 30
        Label7.Text = 10
        Button1.Enabled = False
        TextBox1.Enabled = False
        Label5.Text = ""
        RadioButton1.Visible = True
        RadioButton2.Visible = True
        RadioButton3.Visible = True
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        RadioButton3.Enabled = True
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        Label13.Visible = True
        Label11.Visible = False
        Label12.Visible = False
        Button3.Visible = False

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Only empty text is refused, so a name made of spaces passes. Each refusal keeps Button5
        ' open and disables Button4 until the details are complete.
        If TextBox2.Text = "" And ComboBox1.Text = "" Then
            MsgBox("請輸入你的名字,請你選擇的性別", MsgBoxStyle.Information)
            Button5.Enabled = True
            Button4.Enabled = False
        ElseIf ComboBox1.Text = "" Then
            MsgBox("請你選擇的性別", MsgBoxStyle.Information)
            Button5.Enabled = True
            Button4.Enabled = False
        ElseIf TextBox2.Text = "" Then
            MsgBox("請輸入你的名字", MsgBoxStyle.Information)
            Button5.Enabled = True
            Button4.Enabled = False
        Else
            ' Locks the player details for the session and opens the level choice, cleared so that
            ' the last session's level can be picked again.
            Button5.Enabled = False
            TextBox2.Enabled = False
            DateTimePicker1.Enabled = False
            Button4.Enabled = True
            ComboBox1.Enabled = False
            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            RadioButton3.Enabled = True
            RadioButton1.Checked = False
            RadioButton2.Checked = False
            RadioButton3.Checked = False
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Randomize with no argument reseeds from the system timer on every tick.
        Randomize()
        Dim colourNumber As Integer
        ' Rnd() lies in [0,1), so the result is 1 through 7; Rnd() = 0.5 gives Int(4.5) = 4, which
        ' is green.
        colourNumber = Int(Rnd() * 7 + 1)
        If colourNumber = 1 Then : Label16.ForeColor = Color.Red
        ElseIf colourNumber = 2 Then : Label16.ForeColor = Color.Orange
        ElseIf colourNumber = 3 Then : Label16.ForeColor = Color.Yellow
        ElseIf colourNumber = 4 Then : Label16.ForeColor = Color.Green
        ElseIf colourNumber = 5 Then : Label16.ForeColor = Color.Blue
        ElseIf colourNumber = 6 Then : Label16.ForeColor = Color.Cyan
        ElseIf colourNumber = 7 Then : Label16.ForeColor = Color.Purple
        End If
        '程式需加旋律、圖片、顏色及變色之設定。
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' The bounds are set only inside this handler, so they apply from the first change of the
        ' value onward.
        DateTimePicker1.MinDate = New Date(2012, 1, 1)
        DateTimePicker1.MaxDate = New Date(2050, 12, 31)
    End Sub
    '對所猜數，系統須自動具有判錯功能。
End Class
