' Does a calling program's part: picks the language, shows both dialogs and prints what was typed.
' Usage: example.exe [de|fr|it|sp|uk] [edit]
Module Program

    Sub Main(ByVal args As String())
        ' Any argument equal to "edit" turns on edit mode, wherever it stands.
        Dim edit As Boolean = Array.IndexOf(args, "edit") >= 0
        Dim code As String = "uk"
        ' The first argument is the language code unless it is "edit", so "example.exe edit" gives
        ' uk in edit mode and "example.exe fr edit" gives fr in edit mode.
        If args.Length > 0 AndAlso args(0) <> "edit" Then code = args(0)
        Dim resource As New ResourceManager("smscontrol.Resource-" & code, GetType(Dialog1).Assembly)

        ' Dialog1 takes its resources and mode through shared members set before it is created,
        ' while Dialog2 takes them as constructor arguments.
        Dialog1.MyResx = resource
        Dialog1.Modify_Flag = edit
        Using sms As New Dialog1()
            If sms.ShowDialog() = DialogResult.OK Then
                Console.WriteLine("SMS to " & sms.Controls("TextBox_Num").Text & ": " & sms.Controls("TextBox_Text").Text)
            Else
                Console.WriteLine("SMS cancelled")
            End If
        End Using

        Using entry As New Dialog2(resource, edit)
            If entry.ShowDialog() = DialogResult.OK Then
                Console.WriteLine("Entry: " & entry.Controls("TextBox_Num").Text & " " & entry.Controls("TextBox_Text").Text)
            Else
                Console.WriteLine("Entry cancelled")
            End If
        End Using
    End Sub
End Module
