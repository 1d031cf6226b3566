''' <summary>
''' A dialog for registering a licence. On load it fills five four-character boxes and an email box
''' from the stored licence. It revalidates on every text change, and the two error texts on the ep
''' provider decide whether OK_Button is enabled. A 20-character hex code can be pasted from the
''' clipboard. On OK it checks the web service, logs on, and registers the typed number, and only an
''' Ok register response stores the licence and email and closes the form.
''' </summary>
Public Class frmLicenceDetails

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim LicWebMan As New LicWebManager()

        ' The button is disabled and relabelled, and DoEvents repaints it before the blocking web
        ' calls start.
        OK_Button.Enabled = False
        OK_Button.Text = "Validating..."
        Application.DoEvents()

        Dim LicMan As LicManager = LicManager.Instance()
        LicMan.ValidateStoredLicense()

        If LicWebMan.webServiceStatus = LicWebManager.LicWebCheckResponse.Ok Then

            ' The logon uses the number LicManager already holds, not the one typed in the boxes.
            Select Case LicWebMan.webRegisterLogon(LicMan.LicenceNumber)
                Case LicWebManager.LicWebCheckResponse.Ok

                    ' The five boxes are joined into one string, so
                    ' "AB12"+"CD34"+"EF56"+"7890"+"1A2B" gives "AB12CD34EF5678901A2B".
                    Select Case LicWebMan.webRegisterLicence(CStr(txt1.Text + txt2.Text + txt3.Text + txt4.Text + txt5.Text))
                        Case LicWebManager.LicWebRegisterResponse.Ok
                            LicMan.StoreLicenseAndEmail(CStr(txt1.Text + txt2.Text + txt3.Text + txt4.Text + txt5.Text), txtEmail.Text)
                            MsgBox("Registration was successful.")
                            Me.Close()

                        Case LicWebManager.LicWebRegisterResponse.ReinstallExceeded
                            MsgBox("The number of reinstalls completed exceeds the allowance for this product")
                        Case LicWebManager.LicWebRegisterResponse.InvalidLicence
                            MsgBox("This licence number is rejected by the server")
                        Case LicWebManager.LicWebRegisterResponse.NoValidResponse
                            MsgBox("No valid responce from the server. Internet must be down. Can not continue.")
                    End Select

                Case LicWebManager.LicWebCheckResponse.NotAllowed
                    MsgBox("This user is rejected by the licencing server")
                Case LicWebManager.LicWebCheckResponse.NoValidResponse
                    MsgBox("Can not get a valid responce from the licencing server. Can not continue.")

            End Select

        Else
            MsgBox("For registration process, a connection to the Internet is required. Can not continue")
        End If

        ' This runs on every path, including after a successful Close, so the button gets its
        ' label back after any failure message.
        OK_Button.Enabled = True
        OK_Button.Text = "Register"

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmLicenceDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim LicMan As LicManager = LicManager.Instance()
        LicMan.ValidateStoredLicense()
        Dim Licence As String = LicMan.LicenceNumber
        ' Padding with 20 spaces keeps Substring from throwing on a short or empty stored number;
        ' "ABCD12" gives txt1 "ABCD", txt2 "12" and empty txt3 to txt5.
        Licence += Space(20)
        txt1.Text = Licence.Substring(0, 4).Trim
        txt2.Text = Licence.Substring(4, 4).Trim
        txt3.Text = Licence.Substring(8, 4).Trim
        txt4.Text = Licence.Substring(12, 4).Trim
        txt5.Text = Licence.Substring(16, 4).Trim
        txtEmail.Text = LicManager.getCustEmail
        ' The boxes' TextChanged events also call this, so the final call settles the button state
        ' once everything is filled.
        ValidateInput()
    End Sub

    Public Sub ValidateInput()
        If IsEMailValid(txtEmail.Text) Then
            ep.SetError(txtEmail, "")
        Else
            ep.SetError(txtEmail, "This is not a valid e-mail address")
        End If
        If modLicenceMath.IsLicenseValid(txt1.Text & txt2.Text & txt3.Text & txt4.Text & txt5.Text) Then
            ep.SetError(txt5, "")
        Else
            ep.SetError(txt5, "Licence is not valid")
        End If

        ' The joined string is empty only when both error texts are empty, so any error disables
        ' OK.
        If ep.GetError(txtEmail) & _
           ep.GetError(txt5) = "" Then
            Me.OK_Button.Enabled = True
        Else
            Me.OK_Button.Enabled = False
        End If
    End Sub
    Private Function IsEMailValid(ByVal s As String) As Boolean
        Dim a() As String = s.Split("@".ToCharArray, 2)
        Dim p1 As String
        Dim p2 As String
        If a.Length = 2 Then
            p1 = a(0)
            p2 = a(1)
            If p1.Length < 3 Then Return False
            ' This check runs before the Substring below, which therefore never sees an empty p2.
            If p2.Contains(".") = False Then Return False
            If p2.EndsWith(".") Then Return False
            ' This rejects a dot in the second-to-last place, that is a one-character final label
            ' such as "mail.c".
            If p2.Substring(0, p2.Length - 1).EndsWith(".") Then Return False
            If p2.Length < 5 Then Return False
            Return True
        Else
            p1 = String.Empty
            p2 = String.Empty
            Return False
        End If
    End Function

    Private Sub txt1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt1.KeyDown
        'handle a clipboard paste into the first text field
        Dim Licence As String

        ' Only txt1 intercepts Ctrl+V and spreads the code over all five boxes.
        If e.Control And e.KeyCode = Keys.V Then
            Licence = ReadLicenceFromClipboard()
            If Licence <> "" Then
                ' Fixed Substring offsets are safe because ReadLicenceFromClipboard returns either
                ' "" or exactly 20 characters.
                txt1.Text = Licence.Substring(0, 4)
                txt2.Text = Licence.Substring(4, 4)
                txt3.Text = Licence.Substring(8, 4)
                txt4.Text = Licence.Substring(12, 4)
                txt5.Text = Licence.Substring(16, 4)
            End If
            e.Handled = True
        End If
    End Sub

    Private Sub txt1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt1.KeyPress, txt2.KeyPress, txt3.KeyPress, txt4.KeyPress, txt5.KeyPress
        e.KeyChar = Char.ToUpper(e.KeyChar)
        Dim tb As TextBox = CType(sender, TextBox)
        ' With MaxLength 4, typing a letter or digit at caret position 3 sends Tab, which moves
        ' focus to the next control. The key is uppercased first.
        If tb.SelectionStart + 1 >= tb.MaxLength And Char.IsLetterOrDigit(e.KeyChar) Then
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If

    End Sub

    Private Sub txtChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.TextChanged, txt1.TextChanged, txt2.TextChanged, txt3.TextChanged, txt4.TextChanged, txt5.TextChanged
        'if the text in txtEmail or any of the licence Number pieces changes, we revalidate the data
        ValidateInput()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' The raw clipboard text is shown in a message box before it is parsed.
        MsgBox(My.Computer.Clipboard.GetText(TextDataFormat.Text))
        Dim Licence As String
        Licence = ReadLicenceFromClipboard()
        If Licence <> "" Then
            txt1.Text = Licence.Substring(0, 4)
            txt2.Text = Licence.Substring(4, 4)
            txt3.Text = Licence.Substring(8, 4)
            txt4.Text = Licence.Substring(12, 4)
            txt5.Text = Licence.Substring(16, 4)
        End If

    End Sub

    Private Function ReadLicenceFromClipboard() As String
        'extract a Licence number from the clipboard

        Dim s As String = My.Computer.Clipboard.GetText(TextDataFormat.Text)
        Dim result As String = ""
        For i As Integer = 0 To s.Length - 1
            ' Only hex characters are kept, uppercased. Dashes, spaces and letters G to Z are
            ' dropped, so "ab12-cd34-ef56-7890-1a2b" becomes "AB12CD34EF5678901A2B".
            If "0123456789ABCDEF".Contains(Char.ToUpper(s(i))) Then
                result &= Char.ToUpper(s(i))
            End If
        Next
        ' Fewer than 20 hex characters gives "", and any beyond the first 20 are discarded.
        If result.Length >= 20 Then
            Return result.Substring( _
                    0, 20)
        Else
            Return ""
        End If
    End Function

End Class
