' Each test drives the program's own default instances, as AlphaKeypad and Form1 join each other.
<TestFixture>
Public Class KeypadTests

    ''' <summary>
    ''' Runs before every test, so each test starts with Form1 shown and its text boxes ready to be
    ''' clicked.
    ''' </summary>
    <SetUp>
    Public Sub ShowMainForm()
        Forms.Form1.Show()
    End Sub

    ' Setting a default instance to Nothing disposes it, so each test starts from new forms.
    <TearDown>
    Public Sub DisposeForms()
        ' Clearing the keypad and QwertyPortrait first means that the next access to any of the
        ' three creates a new instance.
        Forms.AlphaKeypad = Nothing
        Forms.QwertyPortrait = Nothing
        Forms.Form1 = Nothing
    End Sub

    ' A text box has no PerformClick, so its Click event is raised as a mouse click would.
    Private Sub ClickBox(ByVal box As TextBox)
        ' OnClick is Protected on Control, hence the NonPublic and Instance flags. The box arrives
        ' as sender, and Form1's handler turns that into storloc.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Clicks the keys in the order given, so sequences such as Shift then a letter play out as
    ''' typed.
    ''' </summary>
    Private Sub Press(ByVal ParamArray keys() As Button)
        For Each key As Button In keys
            key.PerformClick()
        Next
    End Sub

    <Test>
    Public Sub StartMakesForm1TheMainForm()
        ' The start's OnCreateMainForm and the MainForm it sets are Protected.
        Dim app As New J2_Setup.My.MyApplication
        Dim hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' Invoking OnCreateMainForm sets MainForm, which is then read back and must be the same
        ' object as the Form1 default instance.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Assert.AreSame(Forms.Form1, app.GetType().GetProperty("MainForm", hidden).GetValue(app, Nothing))
    End Sub

    <Test>
    Public Sub EachFieldOpensTheKeypadWithItsPromptAndStorloc()
        Dim boxes() As TextBox = {Forms.Form1.TextBox4, Forms.Form1.TextBox8, Forms.Form1.TextBox10, Forms.Form1.TextBox11}
        Dim prompts As New List(Of String)
        ' Index n-1 follows Form1's own array order, so TextBox4 gives storloc 1 and TextBox11
        ' gives 4.
        For n As Integer = 1 To 4
            ' Hiding the keypad first means the Visible check proves that this click showed it.
            Forms.AlphaKeypad.Hide()
            ClickBox(boxes(n - 1))
            Assert.AreEqual(n, Forms.Form1.storloc)
            Assert.IsTrue(Forms.AlphaKeypad.Visible)
            prompts.Add(Forms.AlphaKeypad.Label1.Text)
        Next
        ' Form1 sets the prompt to "Enter field " plus storloc, so the four prompts run from
        ' "Enter field 1" to "Enter field 4".
        CollectionAssert.AllItemsAreUnique(prompts)
    End Sub

    <Test>
    Public Sub LetterDigitAndSpaceKeysType()
        ClickBox(Forms.Form1.TextBox10)
        With Forms.AlphaKeypad
            ' A line past 99 characters, where the caret must still end up at its end.
            .TextBox1.Text = New String("x"c, 99)
            ' Without Shift the keys type A, 1, a space and Z, so four characters follow the 99
            ' x's, and the caret is expected at 103.
            Press(.Button1, .Button27, .Button37, .Button26)
            Assert.AreEqual(New String("x"c, 99) & "A1 Z", .TextBox1.Text)
            Assert.AreEqual(103, .TextBox1.SelectionStart)
        End With
    End Sub

    <Test>
    Public Sub ShiftSwitchesBetweenUpperAndLowerCase()
        ClickBox(Forms.Form1.TextBox10)
        With Forms.AlphaKeypad
            ' One Shift press switches to lower case and puts the caption in capitals; Button36
            ' then shows ")".
            Press(.Button40)
            Assert.AreEqual("SHIFT", .Button40.Text)
            Assert.AreEqual(")", .Button36.Text)
            Press(.Button1, .Button27, .Button40, .Button1)
            Assert.AreEqual("a!A", .TextBox1.Text)
            Assert.AreEqual("shift", .Button40.Text)
        End With
    End Sub

    <Test>
    Public Sub ExtraShowsSymbolsBlanksAndFunctionKeysThenAlphaRestoresTheCase()
        ClickBox(Forms.Form1.TextBox10)
        With Forms.AlphaKeypad
            ' Shift comes before Extra, so that Alpha later has a lower case to restore.
            Press(.Button40, .Button41)
            Assert.IsFalse(.Button40.Enabled)
            Assert.AreEqual("Alpha", .Button41.Text)
            Assert.AreEqual("[", .Button1.Text)
            Assert.AreEqual("=", .Button22.Text)
            Assert.AreEqual("F1", .Button25.Text)
            Assert.AreEqual("F10", .Button34.Text)
            ' Button23 and Button24 are blanks and add nothing. Button33 and Button36 type {F9}
            ' and {F12} as text.
            Press(.Button1, .Button23, .Button24, .Button33, .Button36)
            Assert.AreEqual("[{F9}{F12}", .TextBox1.Text)
            ' Back to the lower case that Shift's caption records, then to upper case.
            Press(.Button41)
            Assert.IsTrue(.Button40.Enabled)
            Assert.AreEqual("a", .Button1.Text)
            Assert.AreEqual("!", .Button27.Text)
            ' Shift returns to upper case; Extra then Alpha must bring back that upper case, not
            ' the lower case from before.
            Press(.Button40, .Button41, .Button41)
            Assert.AreEqual("A", .Button1.Text)
            Assert.AreEqual("1", .Button27.Text)
        End With
    End Sub

    <Test>
    Public Sub BackspaceRemovesOneCharacterOrAWholeFunctionKey()
        ClickBox(Forms.Form1.TextBox10)
        With Forms.AlphaKeypad
            ' A closing brace removes a whole {Fn}, one or two digits, when the text ends in one.
            ' A lone "}" or a "{" before the key is a single character. Empty text stays empty.
            For Each pair As String() In {({"", ""}), ({"ab", "a"}), ({"ab{F5}", "ab"}), ({"ab{F10}", "ab"}),
                                           ({"{F12}", ""}), ({"x{F1}", "x"}), ({"a}", "a"}), ({"a{{F5}", "a{"})}
                .TextBox1.Text = pair(0)
                Press(.Button38)
                Assert.AreEqual(pair(1), .TextBox1.Text, "Backspace on """ & pair(0) & """")
            Next
        End With
    End Sub

    <Test>
    Public Sub EnterIntoTextBox4HandsOnTheLineAndResetsTheScanControls()
        ' An item is selected first, so the -1 at the end shows that Enter cleared the selection.
        Forms.Form1.InRangeListBox.Items.Add("item")
        Forms.Form1.InRangeListBox.SelectedIndex = 0
        ClickBox(Forms.Form1.TextBox4)
        With Forms.AlphaKeypad
            ' A, B, then Enter, which writes to storloc 1, that is TextBox4.
            Press(.Button1, .Button2, .Button39)
            Assert.IsFalse(.Visible)
            Assert.AreEqual("", .TextBox1.Text)
        End With
        With Forms.Form1
            Assert.AreEqual("AB", .TextBox4.Text)
            Assert.IsFalse(.Timer1.Enabled)
            Assert.AreEqual("", .Label1.Text & .Label2.Text & .Label4.Text)
            Assert.IsFalse(.ProgressBar1.Visible)
            Assert.IsTrue(.Button14.Enabled)
            Assert.IsTrue(.TextBox8.Enabled)
            Assert.AreEqual(-1, .InRangeListBox.SelectedIndex)
        End With
    End Sub

    <Test>
    Public Sub EnterIntoAnotherFieldLeavesTheOthersAndTheNextLineEmpty()
        ClickBox(Forms.Form1.TextBox10)
        Press(Forms.AlphaKeypad.Button3, Forms.AlphaKeypad.Button39)
        ClickBox(Forms.Form1.TextBox11)
        ' After Enter, the keypad line is empty again when the next field opens it.
        Assert.AreEqual("", Forms.AlphaKeypad.TextBox1.Text)
        Press(Forms.AlphaKeypad.Button4, Forms.AlphaKeypad.Button39)
        Assert.AreEqual("C", Forms.Form1.TextBox10.Text)
        Assert.AreEqual("D", Forms.Form1.TextBox11.Text)
        Assert.AreEqual("", Forms.Form1.TextBox4.Text)
        ' Unlike an entry into TextBox4, entries into other fields leave Timer1 enabled.
        Assert.IsTrue(Forms.Form1.Timer1.Enabled)
    End Sub

    <Test>
    Public Sub CancelClearsTheLineAndHidesTheKeypad()
        ClickBox(Forms.Form1.TextBox10)
        ' Button42 discards the typed A, so TextBox10 stays empty.
        Press(Forms.AlphaKeypad.Button1, Forms.AlphaKeypad.Button42)
        Assert.IsFalse(Forms.AlphaKeypad.Visible)
        Assert.AreEqual("", Forms.AlphaKeypad.TextBox1.Text)
        Assert.AreEqual("", Forms.Form1.TextBox10.Text)
    End Sub

    <Test>
    Public Sub QwertySwitchesToQwertyPortraitWithThePrompt()
        ClickBox(Forms.Form1.TextBox11)
        ' The A typed on the keypad is not carried over: QwertyPortrait gets only the prompt, an
        ' empty line and the focus.
        Press(Forms.AlphaKeypad.Button1, Forms.AlphaKeypad.Button43)
        Assert.IsFalse(Forms.AlphaKeypad.Visible)
        With Forms.QwertyPortrait
            Assert.IsTrue(.Visible)
            Assert.AreEqual(Forms.AlphaKeypad.Label1.Text, .Label1.Text)
            Assert.AreEqual("", .TextBox1.Text)
            Assert.AreSame(.TextBox1, .ActiveControl)
        End With
    End Sub
End Class
