''' <summary>
''' Shows a modal form that collects a number and a text entry, with captions taken from a
''' ResourceManager supplied by the caller. The constructor stores the resources and the modifica
''' flag, and the Load handler then reads both, so the flag decides the window title. KeyPress
''' handlers filter keys as they are typed, and TextChanged handlers recheck the whole content,
''' clearing the box when it is invalid. OK closes with DialogResult.OK only when both boxes are
''' non-empty.
''' </summary>
Public Class Dialog2

    Private myResx As System.Resources.ResourceManager
    Private modifica_flag As Boolean

    ''' <summary>
    ''' resource is read by Load and by the OK handler through GetString, so it must be usable
    ''' before the form is shown.
    ''' </summary>
    Public Sub New(ByVal resource As Resources.ResourceManager, Optional ByVal modifica As Boolean = False)

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
    
        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent().

        myResx = resource
        modifica_flag = modifica

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click

        'azzero il messaggio di errore
        ErrorProvider1.Clear()

        'verifico che sia stato inserito un valore corretto
        If TextBox_Num.TextLength = 0 Then
            'segnalo l'errore
            ErrorProvider1.SetError(TextBox_Num, myResx.GetString("EC008"))
            ' Exit Sub leaves DialogResult unset, so the form stays open; only the first empty box
            ' is flagged.
            Exit Sub
        End If

        If TextBox_Text.TextLength = 0 Then
            ErrorProvider1.SetError(TextBox_Text, myResx.GetString("EC008"))
            Exit Sub
        End If

        ' Setting DialogResult before Close lets a caller of ShowDialog read OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()


    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub TextBox_Num_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Num.KeyPress

        'permetto che venga inserito il + come primo carattere
        If TextBox_Num.SelectionStart = 0 Then

            ' A caret at position 0 is the only place "+" is accepted; control keys such as
            ' Backspace always pass. Example: with "12" and the caret at the end, "+" is rejected.
            If char.IsDigit(e.KeyChar) Or char.IsControl(e.KeyChar) Or e.KeyChar = "+" Then
                e.Handled = False
            Else
                e.Handled = True
            End If

        Else

            If char.IsDigit(e.KeyChar) Or char.IsControl(e.KeyChar) Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox_Num_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Num.TextChanged

        'az. numero di errore
        ErrorProvider1.Clear()

        'verifico la validita dei caratteri inseriti
        Dim c() As Char
        Dim errore As Boolean = False

        ' This also catches pasted text that skipped KeyPress: "+1a" sets errore and clears the
        ' whole box. A lone "+" is accepted.
        c = TextBox_Num.Text.ToCharArray
        If c.Length > 0 Then
            If c(0) = "+" Or Char.IsDigit(c(0)) Then
                For i = 1 To c.Length - 1
                    If Not Char.IsDigit(c(i)) Then
                        errore = True
                    End If
                Next
            Else
                errore = True
            End If
        End If


        If errore Then
            'errore : svuoto la casella
            TextBox_Num.Clear()
        End If

    End Sub

    Private Sub TextBox_Text_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Text.KeyPress

        ' Accepts codes 32 to 127 plus 8 (Backspace), matching the range rechecked in TextChanged.
        If (AscW(e.KeyChar) >= Asc(" ") And _
            AscW(e.KeyChar) <= 127) Or AscW(e.KeyChar) = 8 Then

            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_Text_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Text.TextChanged

        'azzero il messaggio di errore
        ErrorProvider1.Clear()

        'controllo all'interno dei caratteri stampabili

        Dim temp As Char
        For Each temp In TextBox_Text.Text
            ' Any character outside 32 to 127 clears the entire box, not just that character.
            If AscW(temp) > 127 Or AscW(temp) < 32 Then
                'errore : svuoto la casella
                TextBox_Text.Clear()
            End If

        Next

    End Sub

    Private Sub AddEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'carico le risorse
        If modifica_flag = True Then
            ' modifica_flag picks which resource string becomes the title.
            Me.Text = myResx.GetString("EC010")
        Else
            Me.Text = myResx.GetString("ZS001")
        End If

        Label_Num.Text = myResx.GetString("AS002")
        Label_Text.Text = myResx.GetString("EC011")
        Button_OK.Text = myResx.GetString("AS004")
        Button_Cancel.Text = myResx.GetString("AS005")

        'metto il focus nella casella di testo
        TextBox_Num.Select()
    End Sub
End Class
