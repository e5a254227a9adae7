' Stand-in for NwsWeather.exe, the companion program that fetches the current conditions from a
' weather service that can't be reached here. The file weather.txt in this program's own folder
' stands in for the service's answer: it holds the current temperature in degrees Fahrenheit
' as a whole number.
' Like the real program, this writes what the cart machine's ReadRegistry reads:
'   HKCU\Software\QuasaZo\DJPro\TWC Current Conditions, "Temperature" (the number, as a string)
'   HKCU\Software\QuasaZo\DJPro\Weather Valid, "TWC Weather Valid" ("True", or "False" when
'   weather.txt is missing or does not hold a whole number)
' and then ends.
Imports System.Globalization
Imports System.IO
Imports Microsoft.Win32

Module NwsWeather

    Private Const ProgramKey As String = "Software\QuasaZo\DJPro\"

    Sub Main()
        ' The cart machine starts this as "<its folder>\NwsWeather.exe". Under Mono the backslash is no
        ' separator, so BaseDirectory would be the folder above; the own folder is taken from the
        ' path with its backslashes read as separators.
        Dim self As String = Reflection.Assembly.GetEntryAssembly().Location.Replace("\"c, Path.DirectorySeparatorChar)
        Dim answer As String = Path.Combine(Path.GetDirectoryName(self), "weather.txt")
        Dim temperature As Integer
        Dim valid As Boolean = File.Exists(answer) AndAlso
            Integer.TryParse(File.ReadAllText(answer).Trim(), NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, temperature)

        If valid Then
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(ProgramKey & "TWC Current Conditions")
                key.SetValue("Temperature", temperature.ToString(CultureInfo.InvariantCulture), RegistryValueKind.String)
            End Using
        End If
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(ProgramKey & "Weather Valid")
            key.SetValue("TWC Weather Valid", If(valid, "True", "False"), RegistryValueKind.String)
        End Using
    End Sub

End Module
