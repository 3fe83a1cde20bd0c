<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as a user does. MsgBox is modal, so a timer answers each box that an action opens
''' and keeps its text.
''' </summary>
Module Play

    ''' <summary>
    ''' An upper hint far above the secret. Rnd() steps by 2^-24, so the computer's guess
    ''' Int(Rnd() * 4000000000) + 1 is 1 or at least 239: an entry or a secret from 2 to 238 is
    ''' never its guess.
    ''' </summary>
    Public Const Far As String = "4000000000"

    Function Open() As Form1
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    ''' <summary>Runs act, answering every message box it opens with result; returns their texts.</summary>
    Function Answer(act As Action, Optional result As DialogResult = DialogResult.Yes) As List(Of String)
        Dim texts As New List(Of String)
        Dim seen As New List(Of Form)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each box As Form In Application.OpenForms
                                   If box.Modal AndAlso Not seen.Contains(box) Then
                                       seen.Add(box)
                                       texts.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                       box.DialogResult = result
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Pumps messages, so that the form's timers tick, until done or ten seconds.</summary>
    Sub Wait(done As Func(Of Boolean))
        Dim clock = Diagnostics.Stopwatch.StartNew()
        Do Until done() Or clock.Elapsed.TotalSeconds > 10
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.True(done())
    End Sub

    ''' <summary>A session opened with 開始遊戲 and confirmed with 確定 for Amy, 女.</summary>
    Function Confirmed() As Form1
        Dim f = Open()
        Answer(AddressOf f.Button2.PerformClick)
        f.TextBox2.Text = "Amy"
        f.ComboBox1.Text = "女"
        f.Button5.PerformClick()
        Return f
    End Function

    ''' <summary>A confirmed session on 容易 with the secret set and the upper hint Far.</summary>
    Function Easy(secret As String) As Form1
        Dim f = Confirmed()
        f.RadioButton1.Checked = True
        f.Label1.Text = secret : f.Label3.Text = Far
        Return f
    End Function

    ''' <summary>Picks 容易 (1), 普通 (2) or 困難 (3).</summary>
    Sub Pick(f As Form1, level As Integer)
        Dim radio As Object = f.GroupBox1.Controls("RadioButton" & level)
        radio.Checked = True
    End Sub

    ''' <summary>Types the entry and plays the turn with 輸入數值; returns the boxes' texts.</summary>
    Function Turn(f As Form1, entry As String, Optional result As DialogResult = DialogResult.Yes) As List(Of String)
        f.TextBox1.Text = entry
        Return Answer(AddressOf f.Button1.PerformClick, result)
    End Function

End Module

''' <summary>The program's start: My.Application creates the main form.</summary>
Friend Class Started
    Inherits Global.guess.My.MyApplication

    Function MainWindow() As Form1
        OnCreateMainForm()
        Return MainForm
    End Function
End Class
