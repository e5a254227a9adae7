' Reads and writes values under the current user's Software\organization\product\program registry
' path. Each helper opens and closes its own key, and turns security, access, Win32 and
' null-reference exceptions into a default result. It passes the exception message to AppendLog.
' SetRegistryDescriptions fills in the subkey and value names that ReadRegistry passes to
' GetStringValue, so it has to run before ReadRegistry. ReadRegistry then loads a temperature
' string and a weather-valid flag into shared structures.
Imports Microsoft.Win32
Imports System.Security
Imports System.ComponentModel

Module RegistryModule
    ''' <summary>
    ''' ReadRegistry reads these fields as the subkey names and value names, so this must be called
    ''' first or the reads go to whatever names the fields held before.
    ''' </summary>
    Public Sub SetRegistryDescriptions()

        ' Translate friendly names from program variables to registry keys 

        '  Some of these are parameters, some are passed to other routines 

        _RegistryKeys.TWCCurrentConditionsKey = "TWC Current Conditions"
        _RegistryKeys.WeatherValidKey = "Weather Valid"
        _TwcCurrentConditionsDescriptions.TemperatureDescription = "Temperature"
        _WeatherValidDescriptions.TWCWeatherValidDescription = "TWC Weather Valid"

    End Sub

    ''' <summary>
    ''' Returns 0 for a missing subkey, a missing value, a non-numeric value or a caught error, so a
    ''' stored 0 cannot be told apart from no entry.
    ''' </summary>
    Public Function GetNumericValue(ByVal organization As String, ByVal product As String, ByVal program As String, ByVal valueName As String) As Integer

        Dim exception As String = ""
        Dim registryKey As RegistryKey = Nothing
        Dim valueObject As Object = Nothing

        Try
            GetNumericValue = 0  ' no entry

            ' See if this is a number first 
            registryKey = Registry.CurrentUser.OpenSubKey("Software\" & organization & "\" & product & "\" & program, False)
            ' OpenSubKey returns Nothing when the subkey does not exist, so this GetValue call
            ' raises a NullReferenceException. That exception is caught below and logged as an
            ' error, and the result stays 0.
            valueObject = registryKey.GetValue(valueName)
            ' IsNumeric accepts both DWORD values and numeric text. For example, a string value
            ' "4.7" passes this test and is converted to the Integer 5 on the next line.
            If (Not (valueObject Is Nothing) And IsNumeric(valueObject)) Then
                GetNumericValue = CType(registryKey.GetValue(valueName), Integer)
            Else
                GetNumericValue = 0  ' not a number 
            End If

        Catch securityException As SecurityException
            exception = securityException.Message
            GetNumericValue = 0

        Catch unauthorizedAccessException As UnauthorizedAccessException
            exception = unauthorizedAccessException.Message
            GetNumericValue = 0

        Catch win32Exception As Win32Exception
            exception = win32Exception.Message
            GetNumericValue = 0

        Catch nullReferenceException As NullReferenceException
            exception = nullReferenceException.Message
            GetNumericValue = 0

        Finally
            ' Runs on every path, so the key opened above is always released. The log entry is
            ' written only when one of the catches recorded a message.
            If Not registryKey Is Nothing Then
                registryKey.Close()
            End If
            If Not String.IsNullOrEmpty(exception) Then
                AppendLog("Error: GetNumericValue: " & exception)
            End If
        End Try

    End Function

    ''' <summary>
    ''' Returns "" both when nothing is stored and when an error is caught, so an empty stored
    ''' string looks the same as no entry.
    ''' </summary>
    Public Function GetStringValue(ByVal organization As String, ByVal product As String, ByVal program As String, ByVal valueName As String) As String

        Dim exception As String = ""
        Dim registryKey As RegistryKey = Nothing
        Dim valueObject As Object = Nothing

        Try
            GetStringValue = ""  ' no entry

            ' Convert to string if exists 
            registryKey = Registry.CurrentUser.OpenSubKey("Software\" & organization & "\" & product & "\" & program, False)
            valueObject = registryKey.GetValue(valueName)
            If Not valueObject Is Nothing Then
                ' Any value kind is returned as its ToString text, so a DWORD of 5 comes back as
                ' "5".
                GetStringValue = registryKey.GetValue(valueName).ToString
            Else
                GetStringValue = ""
            End If

        Catch securityException As SecurityException
            exception = securityException.Message
            GetStringValue = ""

        Catch unauthorizedAccessException As UnauthorizedAccessException
            exception = unauthorizedAccessException.Message
            GetStringValue = ""

        Catch win32Exception As Win32Exception
            exception = win32Exception.Message
            GetStringValue = ""

        Catch nullReferenceException As NullReferenceException
            exception = nullReferenceException.Message
            GetStringValue = ""

        Finally
            If Not registryKey Is Nothing Then
                registryKey.Close()
            End If
            If Not String.IsNullOrEmpty(exception) Then
                AppendLog("Error: GetStringValue: " & exception)
            End If
        End Try

    End Function

    Public Function SetNumericValue(ByVal organization As String, ByVal product As String, _
     ByVal program As String, ByVal valueName As String, ByVal data As Integer) As Boolean

        Dim exception As String = ""
        Dim registryKey As RegistryKey = Nothing

        Try
            SetNumericValue = False

            ' CreateSubKey opens the path for writing, and creates any missing levels first, so a
            ' write works even on a first run.
            registryKey = Registry.CurrentUser.CreateSubKey("Software\" & organization & "\" & product & "\" & program)

            If IsNumeric(data) Then
                ' Stored as a 32-bit DWORD, which GetNumericValue can read back through its
                ' IsNumeric test.
                registryKey.SetValue(valueName, data, RegistryValueKind.DWord)
                SetNumericValue = True
            Else
                SetNumericValue = False
            End If

        Catch securityException As SecurityException
            exception = securityException.Message
            SetNumericValue = False

        Catch unauthorizedAccessException As UnauthorizedAccessException
            exception = unauthorizedAccessException.Message
            SetNumericValue = False

        Catch win32Exception As Win32Exception
            exception = win32Exception.Message
            SetNumericValue = False

        Catch nullReferenceException As NullReferenceException
            exception = nullReferenceException.Message
            SetNumericValue = False

        Finally
            If Not registryKey Is Nothing Then
                registryKey.Close()
            End If
            If Not String.IsNullOrEmpty(exception) Then
                AppendLog("Error: SetNumericValue: " & exception)
            End If
        End Try

    End Function

    Public Function SetStringValue(ByVal organization As String, ByVal product As String, _
        ByVal program As String, ByVal valueName As String, ByVal data As String) As Boolean

        Dim exception As String = ""
        Dim registryKey As RegistryKey = Nothing

        Try
            SetStringValue = False

            registryKey = Registry.CurrentUser.CreateSubKey("Software\" & organization & "\" & product & "\" & program)

            ' A null or empty argument still overwrites the value with "", but the method returns
            ' False. A False result therefore does not mean that nothing was written.
            If Not String.IsNullOrEmpty(data) Then
                registryKey.SetValue(valueName, data, RegistryValueKind.String)
                SetStringValue = True
            Else
                registryKey.SetValue(valueName, "", RegistryValueKind.String)
                SetStringValue = False
            End If

        Catch securityException As SecurityException
            exception = securityException.Message
            SetStringValue = False

        Catch unauthorizedAccessException As UnauthorizedAccessException
            exception = unauthorizedAccessException.Message
            SetStringValue = False

        Catch win32Exception As Win32Exception
            exception = win32Exception.Message
            SetStringValue = False

        Catch nullReferenceException As NullReferenceException
            exception = nullReferenceException.Message
            SetStringValue = False

        Finally
            If Not registryKey Is Nothing Then
                registryKey.Close()
            End If
            If Not String.IsNullOrEmpty(exception) Then
                AppendLog("Error: SetStringValue: " & exception)
            End If
        End Try

    End Function

    ''' <summary>
    ''' Company and product are fixed here, overriding any earlier setting, so reads always go to
    ''' Software\QuasaZo\DJPro.
    ''' </summary>
    Public Sub ReadRegistry()

        _CompanyName = "QuasaZo"
        _ProductName = "DJPro"

        Try
            With _TwcCurrentConditions
                ' Temperature is kept as the raw registry text and is assigned before the flag is
                ' converted, so a failure on the next statement leaves it in place.
                .Temperature = GetStringValue(_CompanyName, _ProductName, _RegistryKeys.TWCCurrentConditionsKey, _TwcCurrentConditionsDescriptions.TemperatureDescription)
            End With

            With _WeatherValid
                ' CBool accepts "True", "False" or numeric text, for example "0" gives False and
                ' "1" gives True. A missing value arrives as "", which CBool rejects, so
                ' TWCWeatherValid keeps its previous value.
                .TWCWeatherValid = CBool(GetStringValue(_CompanyName, _ProductName, _RegistryKeys.WeatherValidKey, _WeatherValidDescriptions.TWCWeatherValidDescription))
            End With

        Catch ex As Exception
            ' This general catch is the only handler for conversion errors, because the Get
            ' helpers catch only registry-related and null-reference exceptions.
            AppendLog("Error: ReadRegistry: " & ex.Message)
        End Try

    End Sub

End Module
