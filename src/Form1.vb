''' <summary>
''' Lets the user pick colours for Label1 and blink it with one of two timers, then writes Visual
''' Basic source for a matching Tick handler into textbox1. RadioButton1 runs Timer1, which toggles
''' visibility in Color1's colour; RadioButton2 runs Timer2, which alternates between c1 and c2 each
''' time the label reappears. Button4 builds the source by parsing each Color's ToString text.
''' baresi, baresi1 and baresi2 decide whether a colour is ARGB or named, rgbb* extract its four
''' numbers, and colo* extract its name. All of them leave results in form fields that Button4 reads
''' straight afterwards. The other handlers set the interval, copy the text, show help, exit or open
''' a web page.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Set to 1 by baresi when Color1 is an unnamed ARGB colour, otherwise 0; rg1 and rg2 do the
    ''' same for c1 and c2.
    ''' </summary>
    Dim rg As Integer
    Dim alpha As Integer
    Dim red As Integer
    Dim green As Integer
    Dim blue As Integer
    Dim q As Integer
    Dim q1 As Integer
    Dim alpha1 As Integer
    Dim green1 As Integer
    Dim blue1 As Integer
    Dim red1 As Integer
    Dim rg1 As Integer
    Dim rg2 As Integer
    Dim alpha2 As Integer
    Dim red2 As Integer
    Dim green2 As Integer
    Dim blue2 As Integer
    ''' <summary>
    ''' Colour names pulled out by colo, colo1 and colo2, used when the matching rg flag is 0.
    ''' </summary>
    Dim col As String
    Dim col1 As String
    Dim col2 As String

    ''' <summary>
    ''' Untyped scratch values for the parsing routines; without As they are Object and compared
    ''' late-bound.
    ''' </summary>
    Dim d
    Dim d1
    Dim x
    Dim x1
    Dim cc1
    Dim d2
    Dim x2
    ''' <summary>
    ''' Both start black, which prints as "Color [Black]", so until Button2 or Button3 picks another
    ''' colour they are emitted by name as Color.Black.
    ''' </summary>
    Dim c1 = Drawing.Color.Black
    Dim c2 = Drawing.Color.Black
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' ForeColor is set at once so the pick is previewed; Timer1_Tick also reads Color1.Color
        ' directly on every tick.
        If Color1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Label1.ForeColor = Color1.Color
            cc1 = Color1.Color

        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Re-applying the colour each tick makes a new pick show at once; visibility flips every
        ' tick, so one full blink takes two intervals.
        Label1.ForeColor = Color1.Color
        If Label1.Visible = True Then
            Label1.Hide()
        Else
            Label1.Show()
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Only one timer runs at a time: each mode stops the other timer before starting its own.
        Timer2.Stop()
        Timer1.Start()
        r1.Enabled = True
        r2.Enabled = False
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Timer1.Stop()
        Timer2.Start()
        r1.Enabled = False
        r2.Enabled = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Color2.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' c1 is the colour the label returns in after a c2 showing, and the first colour
            ' Timer2 uses.
            c1 = Color2.Color
            Label1.ForeColor = c1

        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Each reappearance swaps colour: if shown in c1 it comes back in c2, and any other
        ' colour, including c2, comes back as c1. At interval 500 that is c1 for 500 ms, hidden
        ' 500 ms, then c2.
        If Label1.Visible = True Then
            Label1.Hide()
        Else
            If Label1.ForeColor = c1 Then
                Label1.ForeColor = c2
                Label1.Show()
                Exit Sub
            End If
            Label1.ForeColor = c1
            Label1.Show()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Reuses the Color2 dialog but only stores c2, with no preview.
        If Color2.ShowDialog = Windows.Forms.DialogResult.OK Then
            c2 = Color2.Color
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        textbox1.Text = ""
        ' Mode 1 emits one colour from Color1, as Color.FromArgb(a,r,g,b) when it is unnamed and
        ' as Color.Name otherwise.
        If RadioButton1.Checked = True Then
            textbox1.Text = "Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick" & vbNewLine
            textbox1.Text &= "Label1.ForeColor = "
            ' Must run before the rg test, since it sets rg and, for ARGB colours, alpha through
            ' blue.
            baresi()
            If rg = 1 Then
                textbox1.Text &= "Color.FromArgb("
                textbox1.Text &= alpha & "," & red & "," & green & "," & blue & ")" & vbNewLine
            Else
                colo()
                textbox1.Text &= "Color." & col & vbNewLine
            End If
            textbox1.Text &= "If Label1.Visible = True Then" & vbNewLine
            textbox1.Text &= "Label1.Hide()" & vbNewLine
            textbox1.Text &= "Else" & vbNewLine
            textbox1.Text &= "Label1.Show()" & vbNewLine
            textbox1.Text &= "End If" & vbNewLine
        Else
            textbox1.Text = "Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick" & vbNewLine
            textbox1.Text &= "If Label1.Visible = True Then " & vbNewLine & "Label1.Hide()" & vbNewLine & "Else" & vbNewLine
            ' Both calls must precede the branch tests; they refresh rg1, rg2 and the ARGB fields
            ' from the current c1 and c2.
            baresi1()
            baresi2()
            ' rg1 and rg2 are each 0 or 1, so exactly one of the four branches runs; GoTo
            ' WriteInterval skips the others.
            If rg1 = 1 And rg2 = 1 Then
                textbox1.Text &= "If Label1.ForeColor = Color.FromArgb(" & alpha1 & "," & red1 & "," & green1 & "," & blue1 & ") Then" & vbNewLine
                textbox1.Text &= "Label1.ForeColor = Color.FromArgb(" & alpha2 & "," & red2 & "," & green2 & "," & blue2 & ")" & vbNewLine
                textbox1.Text &= " Label1.Show()" & vbNewLine & "Else" & vbNewLine
                textbox1.Text &= "Label1.ForeColor = Color.FromArgb(" & alpha1 & "," & red1 & "," & green1 & "," & blue1 & ")" & vbNewLine & "Label1.Show()" & vbNewLine & "End if" & vbNewLine & "End if" & vbNewLine
                GoTo WriteInterval
            End If
            If rg1 = 1 And rg2 = 0 Then
                colo2()
                textbox1.Text &= "If Label1.ForeColor = Color.FromArgb(" & alpha1 & "," & red1 & "," & green1 & "," & blue1 & ") Then" & vbNewLine
                textbox1.Text &= "Label1.ForeColor = Color." & col2 & vbNewLine
                textbox1.Text &= " Label1.Show()" & vbNewLine & "Else" & vbNewLine
                textbox1.Text &= "Label1.ForeColor = Color.FromArgb(" & alpha1 & "," & red1 & "," & green1 & "," & blue1 & ")" & vbNewLine & "Label1.Show()" & vbNewLine & "End if" & vbNewLine & "End if" & vbNewLine
                GoTo WriteInterval
            End If
            If rg1 = 0 And rg2 = 1 Then
                colo1()
                textbox1.Text &= "If Label1.ForeColor = Color." & col1 & vbNewLine
                textbox1.Text &= "Label1.ForeColor = Color.FromArgb(" & alpha2 & "," & red2 & "," & green2 & "," & blue2 & ")" & vbNewLine
                textbox1.Text &= " Label1.Show()" & vbNewLine & "Else" & vbNewLine
                textbox1.Text &= "Label1.ForeColor = Color." & col1 & vbNewLine & "Label1.Show()" & vbNewLine & "End if" & vbNewLine & "End if" & vbNewLine
                GoTo WriteInterval
            End If
            If rg1 = 0 And rg2 = 0 Then
                colo1()
                colo2()
                textbox1.Text &= "If Label1.ForeColor = Color." & col1 & vbNewLine
                textbox1.Text &= "Label1.ForeColor = Color." & col2 & vbNewLine
                textbox1.Text &= " Label1.Show()" & vbNewLine & "Else" & vbNewLine
                textbox1.Text &= "Label1.ForeColor = Color." & col1 & vbNewLine & "Label1.Show()" & vbNewLine & "End if" & vbNewLine & "End if" & vbNewLine
                GoTo WriteInterval
            End If
        End If
WriteInterval:
        ' Both modes end here, so the interval is always written, in milliseconds, from
        ' NumericUpDown1.
        textbox1.Text &= "Timer1.Interval=" & NumericUpDown1.Value
        textbox1.Text &= vbNewLine & "End sub" & vbNewLine
    End Sub
    Private Sub baresi()

        ' Unnamed colours print as "Color [A=255, R=…", named ones as "Color [Red]", so the first
        ' nine characters pick the format.
        If Mid(Color1.Color.ToString, 1, 9) = "Color [A=" Then
            rgbb()
            rg = 1
        Else
            rg = 0
        End If
    End Sub
    ''' <summary>
    ''' Reads Color1.Color.ToString into alpha, red, green and blue. An unnamed colour prints like
    ''' "Color [A=255, R=10, G=20, B=30]", which gives 255, 10, 20 and 30.
    ''' </summary>
    Private Sub rgbb()
        ' x and d must be reset: the While test reads x, and a "," or "]" left from an earlier
        ' call would skip the first read.
        q = 0
        x = ""
        d = ""
        Dim c As Object
        Dim i = 1
        ' Position 10 is the first digit after the nine characters "Color [A=".
        c = 10
        Do
            While (x <> "," And x <> "]")
                x = Mid(Color1.Color.ToString, c, 1)
                d = d & x
                c = c + 1
            End While

            q = q + 1

            Select Case q
                Case 1
                    ' d still ends with the "," or "]" that stopped the read; Val takes only the
                    ' leading digits, so "255," gives 255.
                    alpha = Val(d)
                Case 2
                    red = Val(d)
                Case 3
                    green = Val(d)
                Case 4
                    blue = Val(d)
            End Select
            ' i counts finished fields; after the fourth, blue, which ends at "]", the loop exits.
            If i <= 3 Then
                ' Skips the space, letter and "=" before the next number. In the summary's example
                ' the comma after 255 is at 13, so c is 14 after the read and 17 here, the first
                ' digit of 10.
                c = c + 3
                x = ""
                d = ""
                i = i + 1
            Else
                Exit Do
            End If
        Loop

    End Sub
    ''' <summary>
    ''' Copies from position 8 up to the last character before the closing bracket. For "Color
    ''' [Red]", length 11, the loop runs while x &lt; 10, reading positions 8 to 10, so col becomes
    ''' "Red".
    ''' </summary>
    Private Sub colo()
        Dim x
        x = 7
        Dim cc = ""
        While (cc <> "]" And x < Len(Color1.Color.ToString) - 1)
            x = x + 1
            cc = cc & Mid(Color1.Color.ToString, x, 1)
        End While
        col = cc
    End Sub
    Private Sub baresi1()
        ' c1 is black, as the preview shows it, until Button2 picks a colour. Errors are ignored
        ' here so code generation carries on.
        On Error Resume Next
        If Mid(c1.ToString, 1, 9) = "Color [A=" Then
            rgbb1()
            rg1 = 1
        Else
            rg1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Same test as baresi1 applied to c2, setting rg2 and, through rgbb2, alpha2 to blue2.
    ''' </summary>
    Private Sub baresi2()
        On Error Resume Next
        If Mid(c2.ToString, 1, 9) = "Color [A=" Then
            rgbb2()
            rg2 = 1
        Else
            rg2 = 0
        End If


    End Sub
    ''' <summary>
    ''' Same parsing as rgbb but on c1.ToString, filling alpha1 to blue1 and using q1, x1 and d1 as
    ''' scratch.
    ''' </summary>
    Private Sub rgbb1()
        q1 = 0
        x1 = ""
        d1 = ""
        Dim c As Object
        Dim i = 1
        c = 10
        Do
            While (x1 <> "," And x1 <> "]")
                x1 = Mid(c1.ToString, c, 1)
                d1 = d1 & x1
                c = c + 1
            End While

            q1 = q1 + 1

            Select Case q1
                Case 1
                    alpha1 = Val(d1)
                Case 2
                    red1 = Val(d1)
                Case 3
                    green1 = Val(d1)
                Case 4
                    blue1 = Val(d1)
            End Select
            If i <= 3 Then
                c = c + 3
                x1 = ""
                d1 = ""
                i = i + 1
            Else
                Exit Do
            End If
        Loop

    End Sub
    ''' <summary>
    ''' Same parsing on c2.ToString into alpha2 to blue2; its counter q2 is local, while x2 and d2
    ''' are form fields.
    ''' </summary>
    Private Sub rgbb2()
        Dim c As Object
        Dim i As Object
        Dim q2 = 0
        x2 = ""
        d2 = ""
        i = 1
        c = 10
        Do
            While (x2 <> "," And x2 <> "]")
                x2 = Mid(c2.ToString, c, 1)
                d2 = d2 & x2
                c = c + 1
            End While

            q2 = q2 + 1

            Select Case q2
                Case 1
                    alpha2 = Val(d2)
                Case 2
                    red2 = Val(d2)
                Case 3
                    green2 = Val(d2)
                Case 4
                    blue2 = Val(d2)

            End Select
            If i <= 3 Then
                c = c + 3
                x2 = ""
                d2 = ""
                i = i + 1
            Else
                Exit Do
            End If
        Loop



    End Sub
    ''' <summary>
    ''' Same extraction as colo on c1. For the initial "Color [Black]", length 13, positions 8 to 12
    ''' are read, giving "Black".
    ''' </summary>
    Private Sub colo1()
        Dim x
        x = 7
        Dim cc = ""
        While (cc <> "]" And x < Len(c1.ToString) - 1)
            x = x + 1
            cc = cc & Mid(c1.ToString, x, 1)
        End While
        col1 = cc
    End Sub
    ''' <summary>
    ''' Same extraction on c2, storing the name in col2 for Button4.
    ''' </summary>
    Private Sub colo2()
        Dim x
        x = 7
        Dim cc = ""
        While (cc <> "]" And x < Len(c2.ToString) - 1)
            x = x + 1
            cc = cc & Mid(c2.ToString, x, 1)
        End While
        col2 = cc
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Shows Label5's text as a right-to-left information box; Button7 does the same with
        ' Label6.
        MsgBox(Label5.Text, vbMsgBoxRtlReading + vbMsgBoxRight + vbInformation, "راهنما")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        MsgBox(Label6.Text, vbMsgBoxRtlReading + vbMsgBoxRight + vbInformation, "درباره ...")
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Both timers share one interval, in milliseconds; the label shows seconds, so 1500 reads
        ' as 1.5.
        Timer1.Interval = NumericUpDown1.Value
        Timer2.Interval = NumericUpDown1.Value
        Label7.Text = NumericUpDown1.Value / 1000 & " ثانیه"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The text is empty until Button4 has generated code, and only non-empty text reaches the
        ' clipboard.
        If textbox1.Text = "" Then
            MsgBox("کدی وجود ندارد!", vbMsgBoxRtlReading + vbMsgBoxRight + vbCritical + vbQuestion, "خالی")
        Else
            Clipboard.SetText(textbox1.Text)
            MsgBox("کد مورد نظر با موفقیت کپی شد", vbMsgBoxRtlReading + vbMsgBoxRight + vbInformation, "کپی")
        End If
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim mm As MsgBoxResult
        mm = MsgBox("آیا از خروج اطمینان دارید؟", vbMsgBoxRtlReading + vbMsgBoxRight + vbQuestion + vbYesNo, "خروج")
        ' End stops the program at once, without the normal form-closing sequence.
        If mm = vbYes Then
            End
        End If
    End Sub


    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Opens the address with the system's default handler; the three picture boxes all open
        ' the same address.
        Process.Start("Http://www.sample-blog.example")
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Process.Start("Http://www.sample-blog.example")
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Process.Start("Http://www.sample-blog.example")
    End Sub
End Class
