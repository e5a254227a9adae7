''' <summary>
''' Holds one shared, module-level instance of each of several plain value structures: weather
''' current-condition readings, a matching description string per reading, two registry key names,
''' and a weather validity flag with its description. There are no methods, so nothing sets these
''' fields or enforces an order; any code in the same assembly reads and writes the public fields
''' directly. Because these are structures, copying one into a local variable copies its values, so
''' edits to that copy never reach the shared field.
''' </summary>
Friend Module PublicStructures
    Public Structure RegistryKeys
        Dim TWCCurrentConditionsKey As String
        Dim WeatherValidKey As String

    End Structure

    ''' <summary>
    ''' Celsius, Fahrenheit, Icon and MoonIcon are Integers that start at 0, so an unset value looks
    ''' the same as a real zero; every other field is a String that starts as Nothing.
    ''' </summary>
    Public Structure TwcCurrentConditions
        Dim BarometerDescription As String
        Dim BarometerNumber As String
        Dim Celsius As Integer
        Dim Fahrenheit As Integer
        Dim FeelsLike As String
        Dim DewPoint As String
        Dim Humidity As String
        Dim Icon As Integer
        Dim LastUpdate As String
        Dim MoonIcon As Integer
        Dim MoonText As String
        Dim ObservationStation As String
        Dim ReportTime As String
        Dim Temperature As String
        Dim TextConditions As String
        Dim UVDescription As String
        Dim UVNumber As String
        Dim Visibility As String
        Dim WindDegreeDirection As String
        Dim WindGust As String
        Dim WindSpeed As String
        Dim WindTextDirection As String

    End Structure

    ''' <summary>
    ''' Each field matches the same-named TwcCurrentConditions field plus a Description suffix, so a
    ''' field added to one structure needs a partner in the other.
    ''' </summary>
    Public Structure TwcCurrentConditionsDescriptions
        Dim BarometerDescriptionDescription As String
        Dim BarometerNumberDescription As String
        Dim CelsiusDescription As String
        Dim DewPointDescription As String
        Dim FahrenheitDescription As String
        Dim FeelsLikeDescription As String
        Dim HumidityDescription As String
        Dim IconDescription As String
        Dim LastUpdateDescription As String
        Dim MoonIconDescription As String
        Dim MoonTextDescription As String
        Dim ObservationStationDescription As String
        Dim ReportTimeDescription As String
        Dim TemperatureDescription As String
        Dim TextConditionsDescription As String
        Dim UVDescriptionDescription As String
        Dim UVNumberDescription As String
        Dim VisibilityDescription As String
        Dim WindDegreeDirectionDescription As String
        Dim WindGustDescription As String
        Dim WindSpeedDescription As String
        Dim WindTextDirectionDescription As String
    End Structure
    Public _RegistryKeys As RegistryKeys
    Public _TwcCurrentConditions As TwcCurrentConditions
    Public _TwcCurrentConditionsDescriptions As TwcCurrentConditionsDescriptions

    Public Structure WeatherValid
        ''' <summary>
        ''' Starts as False until something assigns it.
        ''' </summary>
        Dim TWCWeatherValid As Boolean
    End Structure
    Public _WeatherValid As WeatherValid
    Public Structure WeatherValidDescriptions
        Dim TWCWeatherValidDescription As String
    End Structure
    Public _WeatherValidDescriptions As WeatherValidDescriptions

End Module
