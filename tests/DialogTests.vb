<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests must run one at a time, as the assembly attribute above sets, because Dialog1's MyResx and
''' Modify_Flag are shared by every test.
''' </summary>
Public Class DialogTests

    Private Shared Function Resx(ByVal code As String) As ResourceManager
        Return New ResourceManager("smscontrol.Resource-" & code, GetType(Dialog1).Assembly)
    End Function

    ' Shows the dialog modally, as a caller does, runs act once it is on screen, and closes it
    ' with Cancel if act left it open. A failure inside act is thrown again after the dialog ends.
    Private Shared Function ShowWith(ByVal dlg As Form, ByVal act As Action) As DialogResult
        Dim failure As Exception = Nothing
        ' act runs only once the dialog is on screen, so it works on a loaded, visible form.
        AddHandler dlg.Shown, Sub()
                                  Try
                                      act()
                                  Catch ex As Exception
                                      failure = ex
                                  End Try
                                  ' The dialog is closed only if act did not already set a
                                  ' DialogResult; closing a modal form this way gives Cancel.
                                  If dlg.DialogResult = DialogResult.None Then dlg.Close()
                              End Sub
        ' ShowDialog blocks until the dialog is closed, by act or by the handler above.
        Dim result As DialogResult = dlg.ShowDialog()
        ' A failure from act is kept and thrown here, after ShowDialog has returned, so the dialog
        ' is gone before the test fails.
        If failure IsNot Nothing Then Throw New Exception("Failed inside the dialog", failure)
        Return result
    End Function

    ' Sends a key through the text box's own OnKeyPress, so the dialog's Handles wiring runs;
    ' True when the key is let through.
    Private Shared Function Press(ByVal box As TextBox, ByVal key As Char, Optional ByVal caret As Integer = 0) As Boolean
        ' The caret is set first because the number box accepts "+" only at position 0.
        box.SelectionStart = caret
        Dim e As New KeyPressEventArgs(key)
        ' OnKeyPress is protected, so it is called through reflection; this raises KeyPress and
        ' runs the dialog's handlers.
        GetType(TextBox).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {e})
        ' A handler rejects a key by setting Handled, so False means the key was blocked.
        Return Not e.Handled
    End Function

    <Theory>
    <InlineData("de")>
    <InlineData("fr")>
    <InlineData("it")>
    <InlineData("sp")>
    <InlineData("uk")>
    Public Sub BothDialogsShowTheChosenLanguageInBothModes(ByVal code As String)
        Dim res As ResourceManager = Resx(code)
        ' Each language is checked in both new and edit mode.
        For Each edit As Boolean In {False, True}
            Dialog1.MyResx = res
            Dialog1.Modify_Flag = edit
            Using sms As New Dialog1()
                ' With an empty act, the dialog opens and is closed with Cancel at once, leaving
                ' the texts it set on load to be checked.
                ShowWith(sms, Sub()
                              End Sub)
                ' Only the title depends on the mode: EC012 in edit mode, AS001 for a new SMS.
                Assert.Equal(res.GetString(If(edit, "EC012", "AS001")), sms.Text)
                Assert.Equal(res.GetString("AS002"), sms.Label_Num.Text)
                Assert.Equal(res.GetString("AS003"), sms.Label_Text.Text)
                Assert.Equal(res.GetString("AS004"), sms.Button_OK.Text)
                Assert.Equal(res.GetString("AS005"), sms.Button_Cancel.Text)
            End Using
            Using entry As New Dialog2(res, edit)
                ShowWith(entry, Sub()
                                End Sub)
                ' Dialog2's title is EC010 in edit mode and ZS001 otherwise.
                Assert.Equal(res.GetString(If(edit, "EC010", "ZS001")), entry.Text)
                Assert.Equal(res.GetString("AS002"), entry.Label_Num.Text)
                Assert.Equal(res.GetString("EC011"), entry.Label_Text.Text)
                Assert.Equal(res.GetString("AS004"), entry.Button_OK.Text)
                Assert.Equal(res.GetString("AS005"), entry.Button_Cancel.Text)
            End Using
        Next
        ' The error texts do not appear on screen here, so each language is checked to hold them.
        Assert.False(String.IsNullOrEmpty(res.GetString("EC008")))
        Assert.False(String.IsNullOrEmpty(res.GetString("EC009")))
    End Sub

    <Fact>
    Public Sub Dialog1TakesANewSms()
        Dialog1.MyResx = Resx("uk")
        Dialog1.Modify_Flag = False
        Using sms As New Dialog1()
            Dim result As DialogResult = ShowWith(sms, Sub()
                                                           sms.TextBox_Num.Text = "+4930123"
                                                           sms.TextBox_Text.Text = "Hello"
                                                           sms.Button_OK.PerformClick()
                                                       End Sub)
            Assert.Equal(DialogResult.OK, result)
            Assert.NotNull(sms.PictureBox1.Image)
            ' The counter shows the five characters of "Hello" against a limit of 160.
            Assert.Equal("5/160", sms.Label3.Text)
            ' After OK, the typed number and text are in the boxes' autocomplete lists.
            Assert.True(sms.TextBox_Num.AutoCompleteCustomSource.Contains("+4930123"))
            Assert.True(sms.TextBox_Text.AutoCompleteCustomSource.Contains("Hello"))
        End Using
    End Sub

    <Fact>
    Public Sub Dialog1MarksOneEmptyFieldAtATimeAndCancels()
        Dim res As ResourceManager = Resx("uk")
        Dialog1.MyResx = res
        Using sms As New Dialog1()
            Dim numberError As String = Nothing, openAfterEmptyNumber As Boolean
            Dim textError As String = Nothing, numberErrorAfterText As String = Nothing
            Dim cancelResult As DialogResult
            ShowWith(sms, Sub()
                              ' With both fields empty, only the number is marked, and the dialog
                              ' stays open.
                              sms.Button_OK.PerformClick()
                              numberError = sms.ErrorProvider1.GetError(sms.TextBox_Num)
                              openAfterEmptyNumber = sms.Visible AndAlso sms.DialogResult = DialogResult.None
                              sms.TextBox_Num.Text = "123"
                              sms.Button_OK.PerformClick()
                              textError = sms.ErrorProvider1.GetError(sms.TextBox_Text)
                              ' Once the number is filled, its error is cleared to "" while the
                              ' text gets EC009.
                              numberErrorAfterText = sms.ErrorProvider1.GetError(sms.TextBox_Num)
                              sms.Button_Cancel.PerformClick()
                              cancelResult = sms.DialogResult
                          End Sub)
            Assert.Equal(res.GetString("EC008"), numberError)
            Assert.True(openAfterEmptyNumber)
            Assert.Equal(res.GetString("EC009"), textError)
            Assert.Equal("", numberErrorAfterText)
            Assert.Equal(DialogResult.Cancel, cancelResult)
            ' A cancelled dialog adds nothing to the autocomplete list.
            Assert.Equal(0, sms.TextBox_Num.AutoCompleteCustomSource.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Dialog2TakesANewEntry()
        Using entry As New Dialog2(Resx("it"))
            Dim result As DialogResult = ShowWith(entry, Sub()
                                                             entry.TextBox_Num.Text = "+4930123"
                                                             entry.TextBox_Text.Text = "Anna"
                                                             entry.Button_OK.PerformClick()
                                                         End Sub)
            Assert.Equal(DialogResult.OK, result)
            Assert.NotNull(entry.PictureBox1.Image)
        End Using
    End Sub

    <Fact>
    Public Sub Dialog2MarksOnlyTheFirstEmptyField()
        Dim res As ResourceManager = Resx("fr")
        Using entry As New Dialog2(res)
            Dim errors As New List(Of String)
            Dim stayedOpen As Boolean
            ShowWith(entry, Sub()
                                entry.Button_OK.PerformClick()
                                errors.Add(entry.ErrorProvider1.GetError(entry.TextBox_Num))
                                errors.Add(entry.ErrorProvider1.GetError(entry.TextBox_Text))
                                entry.TextBox_Num.Text = "123"
                                entry.Button_OK.PerformClick()
                                errors.Add(entry.ErrorProvider1.GetError(entry.TextBox_Num))
                                errors.Add(entry.ErrorProvider1.GetError(entry.TextBox_Text))
                                stayedOpen = entry.Visible AndAlso entry.DialogResult = DialogResult.None
                            End Sub)
            Dim ec008 As String = res.GetString("EC008")
            ' The first OK marks only the number; after the number is filled, the second OK clears
            ' it and marks the text with EC008, not the EC009 that Dialog1 uses.
            Assert.Equal({ec008, "", "", ec008}, errors)
            Assert.True(stayedOpen)
        End Using
    End Sub

    <Fact>
    Public Sub NumberTakesDigitsWithPlusOnlyInFront()
        Dialog1.MyResx = Resx("uk")
        Using sms As New Dialog1(), entry As New Dialog2(Resx("uk"))
            ' Both dialogs' number boxes must follow the same rules.
            For Each box As TextBox In {sms.TextBox_Num, entry.TextBox_Num}
                Assert.True(Press(box, "+"c, 0))
                Assert.False(Press(box, "a"c, 0))
                box.Text = "+3"
                ' After "+3", a digit at the end and backspace (character 8) are accepted, while a
                ' second "+" and a superscript two are not.
                Assert.True(Press(box, "9"c, 2))
                Assert.True(Press(box, ChrW(8), 2))
                Assert.False(Press(box, "+"c, 2))
                Assert.False(Press(box, "²"c, 2))
                box.Text = "+3912"
                Assert.Equal("+3912", box.Text)
                ' Text set directly is not stripped: any invalid character clears the whole box,
                ' as "+39a", "3+9" and "+39²" show.
                box.Text = "+39a"
                Assert.Equal("", box.Text)
                box.Text = "3+9"
                Assert.Equal("", box.Text)
                box.Text = "+39²"
                Assert.Equal("", box.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SmsTextTakesControlKeysButNoCharacterPastAscii()
        Dialog1.MyResx = Resx("uk")
        Using sms As New Dialog1()
            ' Control character 22 (Ctrl+V) is let through, but é (233) and Cyrillic letters are
            ' blocked.
            Assert.True(Press(sms.TextBox_Text, ChrW(22)))
            Assert.False(Press(sms.TextBox_Text, ChrW(233)))
            Assert.False(Press(sms.TextBox_Text, "Д"c))
            sms.TextBox_Text.Text = "Дима"
            Assert.Equal("", sms.TextBox_Text.Text)
            ' The carriage return and line feed in set text clear it entirely, even though typed
            ' control keys are accepted.
            sms.TextBox_Text.Text = "Hi" & vbCrLf & "there"
            Assert.Equal("", sms.TextBox_Text.Text)
            ' The counter follows the cleared text back to 0/160.
            Assert.Equal("0/160", sms.Label3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NameTakesPrintableKeysAndBackspaceOnly()
        Using entry As New Dialog2(Resx("uk"))
            Assert.True(Press(entry.TextBox_Text, "A"c))
            Assert.True(Press(entry.TextBox_Text, ChrW(8)))
            ' Unlike the SMS text, the name box blocks control character 22 and accepts only
            ' printable keys and backspace.
            Assert.False(Press(entry.TextBox_Text, ChrW(22)))
            Assert.False(Press(entry.TextBox_Text, ChrW(233)))
            Assert.False(Press(entry.TextBox_Text, "Д"c))
            entry.TextBox_Text.Text = "Даша"
            Assert.Equal("", entry.TextBox_Text.Text)
            ' A tab inside set text clears the name box too.
            entry.TextBox_Text.Text = "Anna" & vbTab
            Assert.Equal("", entry.TextBox_Text.Text)
        End Using
    End Sub
End Class
