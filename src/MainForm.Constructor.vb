Imports AudioGenieWrapper

Partial Public Class MainForm

    ''' <summary>
    ''' Paths are fixed when the form is built, so g_CommonAppDataFolder must be set first. They are
    ''' compared with Path.GetDirectoryName of a clip path, so they take the same normal form.
    ''' </summary>
    Private _Time12 As String = IO.Path.GetFullPath(g_CommonAppDataFolder & "\Time12")
    Private _Time24 As String = IO.Path.GetFullPath(g_CommonAppDataFolder & "\Time24")
    Private _Celsius As String = IO.Path.GetFullPath(g_CommonAppDataFolder & "\Celsius")
    Private _Fahrenheit As String = IO.Path.GetFullPath(g_CommonAppDataFolder & "\Fahrenheit")

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
