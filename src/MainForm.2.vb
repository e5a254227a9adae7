Imports AudioGenieWrapper

Partial Public Class MainForm

    ''' <summary>
    ''' Paths are fixed when the form is built, so g_CommonAppDataFolder must be set first.
    ''' </summary>
    Private _Time12 As String = g_CommonAppDataFolder & "\Time12"
    Private _Time24 As String = g_CommonAppDataFolder & "\Time24"
    Private _Celsius As String = g_CommonAppDataFolder & "\Celsius"
    Private _Fahrenheit As String = g_CommonAppDataFolder & "\Fahrenheit"

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
