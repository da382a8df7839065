''' <summary>
''' An on-screen keypad form: 36 character buttons append their captions to TextBox1, SHIFT swaps
''' between upper and lower layouts, and Extra swaps in punctuation plus F1 to F12. Load fills the
''' buttons array that the layout handlers index from 1 to 36, so it must run before SHIFT or Extra
''' is clicked. Multi-character captions are appended wrapped in braces, and backspace removes such
''' a group whole. OK hands the text to a Form1 field picked by Form1.storloc, Cancel clears and
''' hides, and another button moves input to QwertyPortrait.
''' </summary>
Public Class AlphaKeypad
    ''' <summary>
    ''' Slot 0 is never filled; slot n holds ButtonN, so it lines up with character n of each layout
    ''' string.
    ''' </summary>
    Private buttons(36) As Button
    'render the buttons an array
    'two variables to store the upper/lower modes
    'a variable to record which button has been clicked on and store the letter/number.
    Dim upper As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ1234567890"
    Dim lower As String = "abcdefghijklmnopqrstuvwxyz!@#$%^&*()"
    ''' <summary>
    ''' Only 24 characters long, so Mid gives empty captions for buttons 25 to 36 until the fkeys
    ''' loop overwrites them. The two trailing spaces land on buttons 23 and 24, which the click
    ''' handler ignores.
    ''' </summary>
    Dim extra As String = "[]\{}|;':""<>,.?/~`_-+=  "
    ''' <summary>
    ''' Fixed three-character fields: "F1 " starts at 1, "F2 " at 4, and "F10" at 28.
    ''' </summary>
    Dim fkeys As String = "F1 F2 F3 F4 F5 F6 F7 F8 F9 F10F11F12"

    Dim clickedbtn As Button

    ''' <summary>
    ''' Called after each edit so typing continues at the end and focus leaves the clicked button.
    ''' </summary>
    Private Sub text1pos()
        ' Puts the caret at the end of the text.
        TextBox1.SelectionStart = TextBox1.Text.Length
        TextBox1.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, _
    Button2.Click, _
    Button3.Click, _
    Button4.Click, _
    Button5.Click, _
    Button6.Click, _
    Button7.Click, _
    Button8.Click, _
    Button9.Click, _
    Button10.Click, _
    Button11.Click, _
    Button12.Click, _
    Button13.Click, _
    Button14.Click, _
    Button15.Click, _
    Button16.Click, _
    Button17.Click, _
    Button18.Click, _
    Button19.Click, _
    Button20.Click, _
    Button21.Click, _
    Button22.Click, _
    Button23.Click, _
    Button24.Click, _
    Button25.Click, _
    Button26.Click, _
    Button27.Click, _
    Button28.Click, _
    Button29.Click, _
    Button30.Click, _
    Button31.Click, _
    Button32.Click, _
    Button33.Click, _
    Button34.Click, _
    Button35.Click, _
    Button36.Click

        clickedbtn = CType(sender, Button)
        ' A single-space caption marks an unused key, so nothing is appended.
        If clickedbtn.Text <> " " Then
            ' Multi-character captions are function keys, e.g. "F5" appends "{F5}".
            If Len(clickedbtn.Text) >= 2 Then
                TextBox1.Text &= "{" & clickedbtn.Text & "}"
            Else
                TextBox1.Text &= clickedbtn.Text
            End If
        End If

        text1pos()
    End Sub

    Private Sub AlphaKeypad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        buttons(1) = Button1
        buttons(2) = Button2
        buttons(3) = Button3
        buttons(4) = Button4
        buttons(5) = Button5
        buttons(6) = Button6
        buttons(7) = Button7
        buttons(8) = Button8
        buttons(9) = Button9
        buttons(10) = Button10
        buttons(11) = Button11
        buttons(12) = Button12
        buttons(13) = Button13
        buttons(14) = Button14
        buttons(15) = Button15
        buttons(16) = Button16
        buttons(17) = Button17
        buttons(18) = Button18
        buttons(19) = Button19
        buttons(20) = Button20
        buttons(21) = Button21
        buttons(22) = Button22
        buttons(23) = Button23
        buttons(24) = Button24
        buttons(25) = Button25
        buttons(26) = Button26
        buttons(27) = Button27
        buttons(28) = Button28
        buttons(29) = Button29
        buttons(30) = Button30
        buttons(31) = Button31
        buttons(32) = Button32
        buttons(33) = Button33
        buttons(34) = Button34
        buttons(35) = Button35
        buttons(36) = Button36
        ' The buttons array is filled before focus moves to TextBox1.
        TextBox1.Focus()
    End Sub


    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        ' Cancel clears the text without writing anything back.
        TextBox1.Text = ""
        Me.Hide()
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Me.Hide()

        ' Any other storloc value only hides the keypad.
        Select Case Form1.storloc
            Case 1
                Form1.Timer1.Enabled = False
                Form1.TextBox4.Text = TextBox1.Text
                Form1.Label1.Text = ""
                Form1.Label2.Text = ""
                Form1.Label4.Text = ""
                Form1.ProgressBar1.Hide()
                Form1.Button14.Enabled = True
                Form1.TextBox8.Enabled = True
                Form1.InRangeListBox.SelectedIndex = -1


            Case 2
                Form1.TextBox8.Text = TextBox1.Text
            Case 3
                Form1.TextBox10.Text = TextBox1.Text
            Case 4
                Form1.TextBox11.Text = TextBox1.Text
        End Select
        ' Cleared after the copy so the next use starts empty.
        TextBox1.Text = ""

    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        TextBox1.Text &= " "
        text1pos()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' A trailing "{F1}" to "{F9}", or "{F10}" to "{F12}", is removed whole.
        If TextBox1.Text Like "*{F#}" Then
            TextBox1.Text = Mid(TextBox1.Text, 1, TextBox1.Text.Length - 4)
        ElseIf TextBox1.Text Like "*{F1#}" Then
            TextBox1.Text = Mid(TextBox1.Text, 1, TextBox1.Text.Length - 5)
        ElseIf TextBox1.Text.Length <> 0 Then
            ' The length check stops Mid from being asked for a negative length on empty text.
            TextBox1.Text = Mid(TextBox1.Text, 1, TextBox1.Text.Length - 1)
        End If
        text1pos()
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Dim counter As Integer = 1

        ' A caption of "SHIFT" means the lowercase layout is showing. Clicking loads upper and
        ' sets the caption to "shift".
        If Button40.Text = "SHIFT" Then
            Button40.Text = "shift"
            Do Until counter = 37
                buttons(counter).Text = Mid(upper, counter, 1)
                counter += 1
            Loop
        Else
            Button40.Text = "SHIFT"
            Do Until counter = 37
                buttons(counter).Text = Mid(lower, counter, 1)
                counter += 1
            Loop
        End If
        text1pos()
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Dim counter As Integer = 1

        Dim fcounter As Integer = 25

        If Button41.Text = "Extra" Then
            Button41.Text = "Alpha"
            ' SHIFT is disabled while symbols are shown, so it can't overwrite them with letters.
            Button40.Enabled = False
            Do Until counter = 37
                buttons(counter).Text = Mid(extra, counter, 1)
                counter += 1
            Loop
            counter = 1
            ' Buttons 25 to 36 take F1 to F12. The read position advances 3 per button, e.g.
            ' button 33 reads "F9" at 25 and button 34 reads "F10" at 28.
            Do Until fcounter = 37

                ' Only buttons 34 to 36 need three characters. The others take two, which drops
                ' each field's padding space.
                If fcounter > 33 Then
                    buttons(fcounter).Text = Mid(fkeys, counter, 3)
                Else
                    buttons(fcounter).Text = Mid(fkeys, counter, 2)
                End If
                counter += 3
                fcounter += 1
            Loop
        Else
            Button41.Text = "Extra"
            Button40.Enabled = True
            ' Restores whichever letter layout matches the SHIFT caption that was left when Extra
            ' was entered.
            If Button40.Text = "SHIFT" Then
                Do Until counter = 37
                    buttons(counter).Text = Mid(lower, counter, 1)
                    counter += 1
                Loop
            Else
                Do Until counter = 37
                    buttons(counter).Text = Mid(upper, counter, 1)
                    counter += 1
                Loop
            End If

        End If
        text1pos()
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ' Switches to QwertyPortrait with an empty box and this keypad's prompt label. This
        ' keypad's own text is kept.
        QwertyPortrait.TextBox1.Text = ""
        QwertyPortrait.Label1.Text = Label1.Text
        QwertyPortrait.TextBox1.Focus()
        Me.Hide()
        QwertyPortrait.Show()
    End Sub
End Class
