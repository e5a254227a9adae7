Imports Microsoft.Win32

Public Class RegistrationForm

#Region " Private Members"
    Private _ProductCode As Integer
#End Region

    ''' <summary>
    ''' When the form closes after a successful activation, the serial number of the system drive's
    ''' volume is stored under the value name "Registered" in a current-user key; CreateSubKey opens
    ''' the key or makes it if absent. Each caught exception only records its message in WorkName,
    ''' so the Finally block can close the key first and then show one error box only when a message
    ''' was recorded.
    ''' </summary>
    Private Sub RegistrationForm_FormClosing(ByVal sender As Object, _
                                             ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                             Handles Me.FormClosing

        If g_Registered Then
            Dim WorkKey As RegistryKey
            Dim WorkName As String

            ' Open subkeys
            WorkKey = Registry.CurrentUser.CreateSubKey(CompanyInfo._RegistrationKey)

            WorkName = ""

            'Get Volume Key
            Dim VolumeKey As String
            VolumeKey = NativeMethods.GetVolumeSerialNumber(Environment.ExpandEnvironmentVariables("%SystemDrive%"))

            ' The following code values a name/value pair in the HKEY_CURRENT_USER registry area.
            Try
                ' Write it to the registry
                WorkKey.SetValue("Registered", VolumeKey)
            Catch WorkException As FormatException
                WorkName = WorkException.Message
            Catch WorkException As NullReferenceException
                WorkName = WorkException.Message
            Catch WorkException As System.ComponentModel.Win32Exception
                WorkName = WorkException.Message
            Catch WorkException As UnauthorizedAccessException
                WorkName = WorkException.Message
            Catch WorkException As System.Security.SecurityException
                WorkName = WorkException.Message
            Finally

                ' Close keys
                If Not WorkKey Is Nothing Then WorkKey.Close()

                ' Cleanup
                If Not String.IsNullOrEmpty(WorkName) Then
                    MessageBox.Show("An error occurred reading or writing the the System Registry. The system returned the following information:" & ControlChars.CrLf & WorkName, CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End Try
        Else
            ' Do not register
        End If
    End Sub

    Private Sub RegistrationForm_Load(ByVal sender As Object, _
                                      ByVal e As System.EventArgs) _
                                      Handles Me.Load

        ' Set trial days remaining label
        Dim DaysRemaining As String = ""
        ' A count of zero or below disables the Continue button, so the user can only activate or
        ' cancel, and shows the word "NO" in place of a number.
        If g_TrialDaysRemaining <= 0 Then
            ButtonContinue.Enabled = False
            DaysRemaining = "NO"

        Else
            DaysRemaining = g_TrialDaysRemaining.ToString
        End If

        LinkLabelWeb.Text = CompanyInfo._DisplayWebAddress

        ' Only an exact count of 1 uses the singular wording; zero, negative and larger counts all
        ' use the plural sentence built from DaysRemaining.
        If g_TrialDaysRemaining <> 1 Then
            Me.LabelTrialDaysRemaining.Text = "You have " & DaysRemaining & " days remaining in your FREE trial."
        Else
            Me.LabelTrialDaysRemaining.Text = "You have 1 day remaining in your FREE trial."
        End If


        LabelContact.Text = "If you want to purchase a Product Key, call "
        Dim Trademark As String = CompanyInfo._DisplayCompanyName
        ' The phone text depends on the display company name; the Case Else branch reuses the text
        ' of one of the listed names, so an unrecognised name still gets a complete sentence.
        Select Case Trademark
            Case "DraneZo"
                LabelContact.Text = LabelContact.Text & "DraneZo at 630-555-0103"
            Case "Prilerex Software Company"
                LabelContact.Text = LabelContact.Text & "Prilerex Software Company at 817-555-0102"
            Case "QuasaZo"
                LabelContact.Text = LabelContact.Text & "QuasaZo at 870-555-0104"
            Case Else
                LabelContact.Text = LabelContact.Text & "QuasaZo at 870-555-0104"
        End Select
        LabelContact.Text = LabelContact.Text & " or visit their website at:"

    End Sub

    Private Sub LinkLabelWeb_LinkClicked(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
                                         Handles LinkLabelWeb.LinkClicked

        Dim WorkStartInfo As ProcessStartInfo

        Try
            ' The URL is chosen from the assembly's trademark attribute, not from the display
            ' company name that the Load handler uses for the contact label, so the two can
            ' differ. An unmatched trademark falls through to Case Else, which always assigns a
            ' value, so WorkStartInfo is never left unset.
            Select Case My.Application.Info.Trademark
                Case "Prilerex Software Company"
                    WorkStartInfo = New ProcessStartInfo("http://www.reseller-one.example")

                Case "DraneZo"
                    WorkStartInfo = New ProcessStartInfo("http://www.reseller-two.example")

                Case "QuasaZo"
                    WorkStartInfo = New ProcessStartInfo("http://www.quasazo.example")

                Case Else
                    WorkStartInfo = New ProcessStartInfo("http://microsoft.com")
            End Select

            WorkStartInfo.WindowStyle = ProcessWindowStyle.Normal
            ' Passing a URL to Process.Start hands it to the shell, which opens the default
            ' browser; only a Win32Exception from that launch is caught here, and other exception
            ' types propagate to the caller.
            Process.Start(WorkStartInfo)

        Catch WorkException As System.ComponentModel.Win32Exception
            MessageBox.Show("Cannot connect to website. The site maybe temporarily down or there may be an Internet connection problem.", _
                             CompanyInfo._DisplayProductTitle, _
                             MessageBoxButtons.OK, _
                             MessageBoxIcon.Warning)
        End Try

    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles ButtonCancel.Click


        ' Setting DialogResult already ends a modal dialog; Close also covers the case where the
        ' form is shown without ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub ButtonActivate_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles ButtonActivate.Click

        Dim WorkProductKey As String
        Dim NameKey As String = TextBoxName.Text.Trim

        ' The name is turned into a decimal number string, and pieces of its digits become the
        ' four seeds for KeyGen. An empty result, which GenerateAlgorithmCode returns after any
        ' exception, makes the button do nothing.
        Dim StrID As String = GenerateAlgorithmCode(NameKey)

        If Not String.IsNullOrEmpty(StrID) Then
            ' Worked example: for StrID "12345", Int1 = 123 (first three digits), Int2 = 45 (last
            ' two), the reversed string is "54321", so Int3 = 543 and Int4 = 21.
            Dim Int1 As Integer = CInt(Val(StrID.Substring(0, 3)))
            Dim Int2 As Integer = CInt(Val(StrID.Substring(StrID.Length - 2)))
            Dim Int3 As Integer = CInt(Val(Reverse(StrID).Substring(0, 3)))
            Dim Int4 As Integer = CInt(Val(Reverse(StrID).Substring(StrID.Length - 2)))
            WorkProductKey = KeyGen(NameKey, Int1, Int2, Int3, Int4)

            ' The expected key is regenerated from the typed name and compared exactly with the
            ' trimmed input, so case and hyphens must match KeyGen's upper-case hex output.
            If TextBoxProductKey.Text.Trim = WorkProductKey Then
                g_Registered = True

                ' Setting DialogResult on a modal form closes it, which raises FormClosing;
                ' because g_Registered is already True, that handler then writes the registry
                ' value.
                Me.DialogResult = Windows.Forms.DialogResult.Yes

            Else
                MessageBox.Show("Sorry, either you have mistyped your name or product key or the product key is invalid.", _
                                CompanyInfo._DisplayProductTitle, _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)

                g_Registered = False
                ' A failed attempt also sets a DialogResult, so the dialog closes with No rather
                ' than staying open for another try.
                Me.DialogResult = Windows.Forms.DialogResult.No

            End If
        End If
    End Sub

    Private Sub ButtonContinue_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles ButtonContinue.Click

        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub TextBoxProductKey_TextChanged(ByVal sender As Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles TextBoxName.TextChanged, _
                                                      TextBoxProductKey.TextChanged

        ' Both text boxes share this handler. Four five-character parts, four hyphens and a
        ' two-digit check segment make 26 characters. The button is only ever enabled here, never
        ' disabled, so it stays enabled after the text is later shortened.
        If TextBoxProductKey.Text.Trim.Length = 26 And _
           TextBoxName.Text.Trim.Length >= 5 Then
            ButtonActivate.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' The name is upper-cased and each of its first 20 characters' codes is multiplied by the
    ''' weight at the same index; the sum is reduced modulo 89898 and returned as a decimal string.
    ''' Any exception, such as an arithmetic overflow, yields an empty string.
    ''' </summary>
    Private Shared Function GenerateAlgorithmCode(ByVal name As String) As String
        Try
            Dim val1 As Integer
            Dim result As Integer
            name = name.Trim.ToUpper
            Dim array(19) As Integer

            array(0) = 244
            array(1) = 392
            array(2) = 586
            array(2) = 427
            array(4) = 162
            array(5) = 836
            array(6) = 803
            array(7) = 379
            array(8) = 714
            array(9) = 826
            array(10) = 583
            array(11) = 846
            array(12) = 761
            array(13) = 432
            array(14) = 296
            array(15) = 495
            array(16) = 131
            array(17) = 491
            array(18) = 130
            array(19) = 544

            result = 0
            ' Worked example: for "AB", the sum is 65 × 244 + 66 × 392 = 15860 + 25872 = 41732,
            ' which is below 89898 and stays unchanged.
            For index As Integer = 0 To name.Length - 1
                If index > 19 Then Exit For
                val1 = (Asc(name.Substring(index, 1)) * array(index))
                result = result + val1
            Next
            result = result Mod 89898
            Return result.ToString.Trim

        Catch ex As Exception
            Return ""

        End Try
    End Function
    ''' <summary>
    ''' Builds a key of four five-character hex parts and a hex check segment, joined by hyphens.
    ''' Each part mixes character codes from the name with one seed. Any exception shows a message
    ''' box and returns an empty string, which cannot equal the key typed by the user.
    ''' </summary>
    Private Shared Function KeyGen(ByVal username As String, _
                                   ByVal seed1 As Integer, _
                                   ByVal seed2 As Integer, _
                                   ByVal seed3 As Integer, _
                                   ByVal seed4 As Integer) As String
        Dim calcul1 As Integer
        Dim calcul2 As Integer
        Dim calcul3 As Integer
        Dim calcul4 As Integer
        Dim Kcalc As Integer
        Dim Len As Integer
        Dim part1 As String
        Dim part2 As String
        Dim part3 As String
        Dim part4 As String
        Dim partketest As String
        Dim ch1 As Integer
        Dim ch2 As Integer
        Dim ch3 As Integer
        Dim ch4 As Integer
        Dim test As Integer

        Try
            Len = username.Length

            ''Obtain value and with ASCII of 1st and last letters
            ch1 = Asc(username.Substring(0, 1))
            ch2 = Asc(username.Substring(Len - 1))

            ' Obtain value and with ASCII of letters in the middle
            ch3 = Asc(username.Substring(0, CInt(Len / 2)))
            ch4 = Asc(username.Substring(Len - CInt(Len / 2)))

            'calcul key part #1
            calcul1 = ch1 * ch2 + (ch3 + ch4) * seed1 * 100
            ' Each part is forced to exactly five characters: 0x12345678 gives "12345" by keeping
            ' the leading digits, and 0xABC gives "00ABC" by padding on the left with zeros.
            part1 = Hex(calcul1)
            If part1.Length >= 5 Then
                part1 = part1.Substring(0, 5)
            Else
                part1 = part1.PadLeft(5, CChar("0"))
            End If

            'calcul key part #2
            calcul2 = ch2 * ch4 + (ch1 + ch2) * seed2 * 100
            part2 = Hex(calcul2)
            If part2.Length >= 5 Then
                part2 = part2.Substring(0, 5)
            Else
                part2 = part2.PadLeft(5, CChar("0"))
            End If

            'calcul key part #3
            calcul3 = ch1 * ch3 + (ch2 + ch4) * seed3 * 100
            part3 = Hex(calcul3)
            If part3.Length >= 5 Then
                part3 = part3.Substring(0, 5)
            Else
                part3 = part3.PadLeft(5, CChar("0"))
            End If

            'calcul key part #4
            calcul4 = ch2 * ch4 + (ch3 + ch1) * seed4 * 100
            part4 = Hex(calcul4)
            If part4.Length >= 5 Then
                part4 = part4.Substring(0, 5)
            Else
                part4 = part4.PadLeft(5, CChar("0"))
            End If

            ' The "&H" prefix makes Val read each part's first two characters as hex. Example:
            ' parts starting "1A", "2B", "3C" and "4D" sum to 26 + 43 + 60 + 77 = 206, which stays
            ' 206 after Mod 255.
            Kcalc = CInt(Val("&H" & part1.Substring(0, 2)) + Val("&H" & part2.Substring(0, 2)) + _
                     Val("&H" & part3.Substring(0, 2)) + Val("&H" & part4.Substring(0, 2))) Mod 255

            ' The check value ties the key to the product number. With Kcalc 206 and a product
            ' number of 10, |255 − 206 − 10| Mod 255 = 39, formatted as "27".
            test = (Math.Abs(255 - Kcalc - CompanyInfo._ProductNumber) Mod 255)
            partketest = test.ToString("X")

            Return part1 & "-" & part2 & "-" & part3 & "-" & part4 & "-" & partketest
        Catch ex As Exception
            MsgBox("KeyGen Error: " & ex.Message)
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Reverses the characters of the string so that ActivateClick can take seeds from both ends of
    ''' the digit string with the same Substring calls.
    ''' </summary>
    Private Shared Function Reverse(ByVal text As String) As String
        Dim arr() As Char = text.ToCharArray
        Array.Reverse(arr)
        Return New String(arr)
    End Function
End Class
