Module Startup

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for the UI thread and its common dialogs.
    ''' </summary>
    <STAThread()> _
    Public Sub Main()

        Dim exception As String = ""

        Try
            Dim param As String = Command()
            If Not String.IsNullOrEmpty(param) Then

                ' Only a single digit 1 to 9 is accepted; "0", "10" or anything else shows the
                ' message and quits before any setup.
                If (param.Length = 1 And (param = "1" Or param = "2" Or param = "3" Or param = "4" _
                                            Or param = "5" Or param = "6" Or param = "7" Or param = "8" Or param = "9")) Then
                    g_InstanceNumber = CType(param, Integer)
                Else
                    MessageBox.Show("Use ""1"" through ""9"" to identify cart machine instances.", My.Application.Info.Title, MessageBoxButtons.OK)
                    Exit Sub
                End If

            Else
                'get executable process id name 'VDJInstance#.exe' 
                Dim p_process As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess
                Dim p_name As String = p_process.ProcessName

                'put instance number in global 
                g_InstanceNumber = InstanceNumber(p_name)

            End If

            'get company and product info from environment 
            Call SetCompany()

            ' Activate visual styles 
            Application.EnableVisualStyles()

            Call SetRegistryDescriptions()

            ' Check registration 
            Call CheckRegistration()

            ' RegistrationHandler may call Application.Exit when the trial has ended.
            If Not (g_Registered) Then
                Call RegistrationHandler()
            End If

            If Not MainForm.Visible And (g_Registered Or g_TrialDaysRemaining > 0) Then
                Application.Run(MainForm)
            End If

        Catch invalidOperationException As InvalidOperationException
            exception = invalidOperationException.Message

        Catch nullReferenceException As NullReferenceException
            exception = nullReferenceException.Message

        Finally
            If Not String.IsNullOrEmpty(exception) Then
                MessageBox.Show("Main: " & exception, _DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Sets g_Registered, g_InstallationDate and g_TrialDaysRemaining from the registration key.
    ''' Registered means its "Registered" value equals the system drive's volume serial number;
    ''' a missing value or a failure to read it means not registered. The first run writes
    ''' today as the installation date.
    ''' </summary>
    Friend Sub CheckRegistration()

        g_Registered = False
        ' A date that can't be read leaves no trial days.
        g_InstallationDate = Date.MinValue

        Dim WorkKey As Microsoft.Win32.RegistryKey = Nothing
        Try
            WorkKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(CompanyInfo._RegistrationKey)

            Dim Installed As Object = WorkKey.GetValue("Installed")
            If Installed Is Nothing Then
                g_InstallationDate = Date.Today
                WorkKey.SetValue("Installed", g_InstallationDate.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture))
            Else
                g_InstallationDate = Date.ParseExact(CStr(Installed), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
            End If

            Dim Registered As Object = WorkKey.GetValue("Registered")
            If Registered IsNot Nothing Then
                g_Registered = (CStr(Registered) = NativeMethods.GetVolumeSerialNumber(Environment.ExpandEnvironmentVariables("%SystemDrive%")))
            End If
        Catch WorkException As Exception
            g_Registered = False
        Finally
            If WorkKey IsNot Nothing Then WorkKey.Close()
        End Try

        g_TrialDaysRemaining = g_TrialDays - CInt((Date.Today - g_InstallationDate).TotalDays)

    End Sub

    ''' <summary>
    ''' The dialog is always shown, but its result only matters once the trial has run out; with
    ''' days left, every answer carries on.
    ''' </summary>
    Private Sub RegistrationHandler()
        Dim regFormResults As DialogResult = RegistrationForm.ShowDialog()

        If g_TrialDaysRemaining <= 0 Then    ' User didn't reregister 
            ' Cancel or No exits only if the dialog did not register the program; a successful
            ' registration carries on silently.
            If regFormResults = DialogResult.Cancel Or regFormResults = _
                DialogResult.No Then    ' Requested to quit , exit program 
                If g_Registered = False Then
                    MessageBox.Show("Your trial period has ended. If you purchase a registration key, you may enter it the next time you start this software." & vbCrLf & _DisplayProductTitle & " will now close.", _DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Application.Exit()
                End If
            ElseIf regFormResults = DialogResult.OK Or regFormResults = _
                    DialogResult.Yes Then    ' Successful registration, proceed
                If g_Registered = True Then
                    MessageBox.Show("Thank you for registering " & _DisplayProductTitle & "!", _DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else  ' Assume cancelled by the user, as good an action as any, exit program 
                MessageBox.Show("Your trial period has ended. If you purchase a registration key, you may enter it the next time you start this software." & vbCrLf & _DisplayProductTitle & " will now close.", _DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Application.Exit()
            End If
        End If
    End Sub

    ''' <summary>
    ''' ProcessName has no ".exe" and Equals compares case-sensitively, so only exact name matches
    ''' count.
    ''' </summary>
    Private Function InstanceNumber(ByVal processName As String) As Integer

        'Returns the number of instances of 'processName' that are running 

        Dim p As System.Diagnostics.Process
        Dim p_list As System.Diagnostics.Process() = System.Diagnostics.Process.GetProcesses 'get process list 

        InstanceNumber = 0

        For Each p In p_list  ' Loop thru processes 
            ' if our process then increment our counter variable 
            If p.ProcessName.Equals(processName) Then
                InstanceNumber += 1
            End If
        Next p 'grab next process 

    End Function

End Module
