''' <summary>
''' Plays two embedded sounds, one for success and one for error, through SoundPlayer fields shared
''' by all instances. Creating an instance replaces both players, and the shared methods create a
''' player lazily when none exists yet.
''' </summary>
Public Class BSMusic
    Private Shared player_true As System.Media.SoundPlayer
    Private Shared player_error As System.Media.SoundPlayer
    ''' <summary>
    ''' Every new instance overwrites the shared players, so creating an instance is optional before
    ''' calling the shared methods.
    ''' </summary>
    Public Sub New()
        player_true = New System.Media.SoundPlayer(My.Resources._true)
        player_error = New System.Media.SoundPlayer(My.Resources._error)
    End Sub
    Public Shared Function Trueduang() As Boolean
        Try
            If player_true Is Nothing Then
                player_true = New System.Media.SoundPlayer(My.Resources._true)
            End If
            ' SoundPlayer.Play returns without waiting for playback, so True means only that
            ' starting playback raised no exception.
            player_true.Play()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Shared Function Errorduang() As Boolean
        Try
            If player_error Is Nothing Then
                player_error = New System.Media.SoundPlayer(My.Resources._error)
            End If
            player_error.Play()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
