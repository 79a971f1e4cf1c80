Imports System.Reflection
Imports karbordi

''' <summary>Opens the main form the way the program's start does, and shows it.</summary>
Friend Class Program
    Inherits Global.karbordi.My.MyApplication

    Shared Function Open() As Form1
        Dim app As New Program
        app.OnCreateMainForm()
        app.MainForm.Show()
        Return app.MainForm
    End Function
End Class

''' <summary>One test a job of the main form, driven as the program opens it.</summary>
Public Class JobTests
    Const Hidden = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Sets a colour that Button2's or Button3's dialog would have handed back.</summary>
    Shared Sub Pick(f As Form1, field As String, colour As Object)
        ' The field name must match a private field of Form1 exactly, or GetField returns Nothing
        ' and SetValue throws; writing the field directly stands in for a user picking in the
        ' dialog.
        GetType(Form1).GetField(field, Hidden).SetValue(f, colour)
    End Sub

    ''' <summary>Raises the timer's Tick, as its interval would.</summary>
    Shared Sub Tick(t As Timer)
        ' OnTick is protected, so it is reached through reflection; the Tick handlers run
        ' synchronously on each call, whether or not the timer is enabled and whatever its
        ' interval.
        GetType(Timer).GetMethod("OnTick", Hidden).Invoke(t, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Clicks the button, answers the message box it shows and returns its title and text, read
    ''' from the form that Mono's MessageBox opens.
    ''' </summary>
    Shared Function Answer(button As Button, result As DialogResult) As String()
        ' Stays Nothing when no message box opens during the click, so callers that index the
        ' result would then throw.
        Dim seen As String() = Nothing
        ' A modal message box blocks PerformClick until the box closes, so this timer must already
        ' be running; its ticks are served by the box's own message loop.
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   Dim box = Application.OpenForms.Cast(Of Form).LastOrDefault()
                                   ' Early ticks can come before the box is the last open form;
                                   ' those ticks do nothing and the timer waits for the next one.
                                   If box Is Nothing OrElse box.GetType().Name <> "MessageBoxForm" Then Return
                                   ' Stopping first keeps a later tick from touching another box
                                   ' or the main form.
                                   t.Stop()
                                   seen = {box.Text, box.GetType().GetField("msgbox_text", Hidden).GetValue(box)}
                                   ' Setting DialogResult closes the modal box, and the clicked
                                   ' button's code receives this value as the user's answer.
                                   box.DialogResult = result
                               End Sub
            t.Start()
            button.PerformClick()
        End Using
        Return seen
    End Function

    <Fact>
    Sub MainFormOpensWithItsResources()
        ' Each test opens its own form and disposes it at the end, so no state carries between
        ' tests.
        Using f = Program.Open()
            Assert.True(f.Visible)
            Assert.Equal(New Size(81, 96), f.PictureBox1.Size)
            Assert.NotNull(f.PictureBox3.Image)
            Assert.Contains("www.sample-blog.example", f.Label6.Text)
        End Using
    End Sub

    <Fact>
    Sub OneColourTickPaintsAndToggles()
        Using f = Program.Open()
            f.Color1.Color = Color.Red
            ' One tick paints the chosen colour and hides the label; the next tick shows it again.
            Tick(f.Timer1)
            Assert.Equal(Color.Red, f.Label1.ForeColor)
            Assert.False(f.Label1.Visible)
            Tick(f.Timer1)
            Assert.True(f.Label1.Visible)
        End Using
    End Sub

    <Fact>
    Sub ModeSwitchSwapsTimersAndPanels()
        Using f = Program.Open()
            f.RadioButton2.PerformClick()
            ' The array order is r1, r2, Timer1, Timer2, so the second mode enables only its own
            ' panel and timer.
            Assert.Equal({False, True, False, True}, {f.r1.Enabled, f.r2.Enabled, f.Timer1.Enabled, f.Timer2.Enabled})
            f.RadioButton1.PerformClick()
            Assert.Equal({True, False, True, False}, {f.r1.Enabled, f.r2.Enabled, f.Timer1.Enabled, f.Timer2.Enabled})
        End Using
    End Sub

    <Fact>
    Sub TwoColourTickAlternatesColours()
        Using f = Program.Open()
            Pick(f, "c1", Color.Red)
            Pick(f, "c2", Color.Blue)
            ' Two ticks make one blink: the first hides the label, the second shows it in the next
            ' colour, so the colour goes c1, c2, c1.
            For Each expected In {Color.Red, Color.Blue, Color.Red}
                Tick(f.Timer2)
                Assert.False(f.Label1.Visible)
                Tick(f.Timer2)
                Assert.True(f.Label1.Visible)
                Assert.Equal(expected, f.Label1.ForeColor)
            Next
        End Using
    End Sub

    <Fact>
    Sub IntervalSetsTimersAndLabel()
        Using f = Program.Open()
            ' Both timers take the value in milliseconds, and the label shows it in seconds: 250
            ' becomes 0.25.
            f.NumericUpDown1.Value = 250
            Assert.Equal({250, 250}, {f.Timer1.Interval, f.Timer2.Interval})
            Assert.Equal("0.25 ثانیه", f.Label7.Text)
        End Using
    End Sub

    <Fact>
    Sub OneColourCodeNamesOrSpellsTheColour()
        Using f = Program.Open()
            ' A known colour such as Red is written by name; an unnamed one is spelled as FromArgb
            ' with its four components and no spaces.
            f.NumericUpDown1.Value = 300
            f.Color1.Color = Color.Red
            f.Button4.PerformClick()
            Assert.Contains("Label1.ForeColor = Color.Red" & vbNewLine, f.textbox1.Text)
            Assert.EndsWith("Timer1.Interval=300" & vbNewLine & "End sub" & vbNewLine, f.textbox1.Text)
            f.Color1.Color = Color.FromArgb(255, 10, 20, 30)
            f.Button4.PerformClick()
            Assert.Contains("Label1.ForeColor = Color.FromArgb(255,10,20,30)" & vbNewLine, f.textbox1.Text)
        End Using
    End Sub

    <Fact>
    Sub TwoColourCodeCoversEachBranch()
        Using f = Program.Open()
            f.RadioButton2.PerformClick()
            f.Button4.PerformClick()
            ' The interval was not changed in this test, so the generated code carries 100.
            Assert.EndsWith("Timer1.Interval=100" & vbNewLine & "End sub" & vbNewLine, f.textbox1.Text)
            Dim spelled = Color.FromArgb(255, 1, 2, 3), other = Color.FromArgb(255, 4, 5, 6)
            ' Four cases cover every pairing of named and spelled colours for c1 and c2; Item3 is
            ' the expected text after "Color." in the If line.
            For Each c In {(spelled, other, "FromArgb(255,1,2,3) Then", "FromArgb(255,4,5,6)"),
                           (spelled, Color.Red, "FromArgb(255,1,2,3) Then", "Red"),
                           (Color.Blue, other, "Blue", "FromArgb(255,4,5,6)"),
                           (Color.Blue, Color.Red, "Blue", "Red")}
                Pick(f, "c1", c.Item1)
                Pick(f, "c2", c.Item2)
                f.Button4.PerformClick()
                ' Removing " Then" gives c1 as the Else branch writes it, for example
                ' "Color.FromArgb(255,1,2,3)".
                Dim first = "Color." & c.Item3.Replace(" Then", "")
                Assert.Contains("Else" & vbNewLine & "If Label1.ForeColor = Color." & c.Item3 & vbNewLine &
                                "Label1.ForeColor = Color." & c.Item4 & vbNewLine & " Label1.Show()" & vbNewLine &
                                "Else" & vbNewLine & "Label1.ForeColor = " & first & vbNewLine, f.textbox1.Text)
            Next
        End Using
    End Sub

    <Fact>
    Sub CopyPutsCodeOnClipboardOrWarns()
        Using f = Program.Open()
            ' Seeding the clipboard lets the test show that the warning case leaves it untouched.
            Clipboard.SetText("unchanged")
            ' No code has been generated yet, so Button5 warns; index 1 is the box's message text.
            Assert.Equal("کدی وجود ندارد!", Answer(f.Button5, DialogResult.OK)(1))
            Assert.Equal("unchanged", Clipboard.GetText())
            f.Button4.PerformClick()
            ' After Button4 has filled the text box, Button5 still opens a box, and the clipboard
            ' then holds the generated code.
            Assert.NotNull(Answer(f.Button5, DialogResult.OK))
            Assert.Equal(f.textbox1.Text, Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Sub HelpAndAboutShowTheirTexts()
        Using f = Program.Open()
            ' Each box has a fixed title and takes its body from a label on the form.
            Assert.Equal({"راهنما", f.Label5.Text}, Answer(f.Button6, DialogResult.OK))
            Assert.Equal({"درباره ...", f.Label6.Text}, Answer(f.Button7, DialogResult.OK))
        End Using
    End Sub

    <Fact>
    Sub ExitAnsweredNoKeepsRunning()
        Using f = Program.Open()
            ' Index 0 is the box title; answering No must leave the form open and visible.
            Assert.Equal("خروج", Answer(f.Button8, DialogResult.No)(0))
            Assert.True(f.Visible)
        End Using
    End Sub
End Class
