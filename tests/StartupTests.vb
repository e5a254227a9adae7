Imports System.Globalization
Imports Microsoft.Win32

''' <summary>
''' The start job: the trial check on a fresh registration key.
''' </summary>
Public Class StartupTests

    <Fact>
    Public Sub TrialCheckCountsDaysFromTheFirstRunAndRefusesAForeignSerial()
        SetCompany()
        Assert.Equal("Virtual Cart Machine", _DisplayProductTitle)
        ' The Installed and Registered values are read now so that the Finally block can write
        ' them back after the test wipes the key.
        Dim saved As RegistryKey = Registry.CurrentUser.OpenSubKey(_RegistrationKey)
        Dim installed As Object = If(saved Is Nothing, Nothing, saved.GetValue("Installed"))
        Dim registered As Object = If(saved Is Nothing, Nothing, saved.GetValue("Registered"))
        Try
            ' With no key at all, CheckRegistration starts a fresh trial, which is not registered
            ' and has 30 days left.
            Registry.CurrentUser.DeleteSubKeyTree(_RegistrationKey, False)
            CheckRegistration()
            Assert.False(g_Registered)
            Assert.Equal(30, g_TrialDaysRemaining)

            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(_RegistrationKey)
                ' The install date is 31 days back, written as invariant yyyy-MM-dd, so the 30-day
                ' trial is spent and the days left come out at zero or below. The serial does not
                ' match, so registration stays off.
                key.SetValue("Installed", Date.Today.AddDays(-31).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture))
                key.SetValue("Registered", "NOT-THIS-DRIVE")
            End Using
            CheckRegistration()
            Assert.False(g_Registered)
            Assert.True(g_TrialDaysRemaining <= 0)
        Finally
            Registry.CurrentUser.DeleteSubKeyTree(_RegistrationKey, False)
            ' The key is recreated either way, and only the values that existed before are written
            ' back.
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(_RegistrationKey)
                If installed IsNot Nothing Then key.SetValue("Installed", installed)
                If registered IsNot Nothing Then key.SetValue("Registered", registered)
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub MainWindowOpensTitledWithTheTrialDaysLeft()
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 ' The title must carry the days left from the CheckRegistration call that
                 ' StartMainForm makes.
                 Assert.Contains(_DisplayProductTitle & " (Trial Version, " & g_TrialDaysRemaining & " Days Remaining)", main.Text)
                 Assert.True(main.PanelPlayer12.Visible)
             End Sub)
    End Sub

End Class
