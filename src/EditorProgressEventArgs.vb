''' <summary>
''' What ChunkInfo.EditorProgress reports: the first and last report, and the percentage done.
''' </summary>
Public Class EditorProgressEventArgs
    Inherits EventArgs

    ''' <summary>
    ''' The three fields are ReadOnly and set only in the constructor, so an instance cannot change
    ''' after it is raised.
    ''' </summary>
    Private ReadOnly _Started As Boolean
    Private ReadOnly _Completed As Boolean
    Private ReadOnly _Progress As Integer

    ''' <summary>
    ''' The arguments are stored exactly as given, so progress is not limited to any range.
    ''' </summary>
    Public Sub New(ByVal started As Boolean, ByVal completed As Boolean, ByVal progress As Integer)
        _Started = started
        _Completed = completed
        _Progress = progress
    End Sub

    Public ReadOnly Property Started() As Boolean
        Get
            Return _Started
        End Get
    End Property

    Public ReadOnly Property Completed() As Boolean
        Get
            Return _Completed
        End Get
    End Property

    Public ReadOnly Property Progress() As Integer
        Get
            Return _Progress
        End Get
    End Property

End Class
