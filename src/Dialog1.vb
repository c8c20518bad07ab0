' Shows a modal dialog that collects a number and a message text, and returns OK only when both
' are filled in. The number box accepts only digits with an optional leading "+", and the text box
' accepts only characters 32 to 127 or control keys. KeyPress handlers block bad keystrokes, and
' TextChanged handlers clear the box when pasted text breaks those rules. The shared MyResx must
' be assigned before the form loads, since every caption and error message is read from it.
Option Explicit On
Option Infer Off

Public Class Dialog1

    Public Shared MyResx As Resources.ResourceManager
    ''' <summary>
    ''' Read only on Load, where True selects the EC012 title and False the AS001 title; being
    ''' shared, it keeps its value across instances until a caller resets it.
    ''' </summary>
    Public Shared Modify_Flag As Boolean
    Public Shared Number As String

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        'Form Validation when OK Button is clicked.
        ErrorProvider1.Clear()

        ' The number is checked first, so the text box's error appears only once the number is
        ' non-empty.
        If Me.TextBox_Num.TextLength = 0 Then
            ErrorProvider1.SetError(Me.TextBox_Num, MyResx.GetString("EC008"))
        Else
            ErrorProvider1.Clear()
            If Me.TextBox_Text.TextLength = 0 Then
                ErrorProvider1.SetError(Me.TextBox_Text, MyResx.GetString("EC009"))
            Else
                ErrorProvider1.Clear()
                ' Accepted values become autocomplete suggestions for later entries in this form
                ' instance.
                Me.TextBox_Num.AutoCompleteCustomSource.Add(Me.TextBox_Num.Text)
                Me.TextBox_Text.AutoCompleteCustomSource.Add(Me.TextBox_Text.Text)
                ' Setting DialogResult hands OK back to the ShowDialog caller; an empty field
                ' leaves the dialog open.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TextBox_Text_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Text.KeyPress
        ' And binds tighter than Or, so this reads (32 to 127) Or control: 'A' (65) and Backspace
        ' pass, while 'é' (233) is dropped.
        If AscW(e.KeyChar) >= 32 And AscW(e.KeyChar) <= 127 Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_Text_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Text.TextChanged
        Dim c As Char
        For Each c In Me.TextBox_Text.Text
            ' Pasted text skips KeyPress, so one out-of-range character, such as a tab (9), clears
            ' the whole box.
            If AscW(c) > 127 Or AscW(c) < 32 Then
                Me.TextBox_Text.Clear()
            End If
        Next
        ' The counter reads, for example, "42/160", with the designer MaxLength after the slash.
        Me.Label3.Text = Me.TextBox_Text.TextLength & "/" & Me.TextBox_Text.MaxLength
    End Sub

    Private Sub TextBox_Num_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Num.KeyPress
        ' "+" is allowed only at caret position 0, so typing "+" after "12" is dropped, but typing
        ' it in front of "12" gives "+12".
        If Me.TextBox_Num.SelectionStart = 0 Then
            If Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Or e.KeyChar = "+" Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        Else
            If Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox_Num_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Num.TextChanged
        Dim i As Int32
        Dim illegal As Boolean = False
        Dim chars As Char()
        chars = Me.TextBox_Num.Text.ToCharArray
        ' Empty text is skipped, so the TextChanged raised by Clear() itself does not clear again;
        ' "+12" stays, while "1+2" or "+12a" is cleared.
        If chars.Length > 0 Then
            If chars(0) = "+" Or Char.IsDigit(chars(0)) Then
                For i = 1 To chars.Length - 1
                    If Char.IsDigit(chars(i)) = False Then
                        illegal = True
                    End If
                Next
            Else
                illegal = True
            End If
        End If
        If illegal = True Then
            Me.TextBox_Num.Clear()
        End If
    End Sub

    Private Sub AddSMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Modify_Flag = True Then
            Me.Text = MyResx.GetString("EC012")
        Else
            Me.Text = MyResx.GetString("AS001")
        End If
        Me.Label_Num.Text = MyResx.GetString("AS002")
        Me.Label_Text.Text = MyResx.GetString("AS003")
        Me.Button_OK.Text = MyResx.GetString("AS004")
        Me.Button_Cancel.Text = MyResx.GetString("AS005")
        ' The caret starts in the number box, which is the field validated first.
        Me.TextBox_Num.Focus()
    End Sub
End Class
