' Stand-in for the OpenNETCF Smart Device Framework's sound classes, which no package registry
' serves: only the members the program calls. Both hand the sound on to System.Media.SoundPlayer.
Imports System.IO
Imports System.Threading

Namespace OpenNETCF.Media

    Public Class SoundPlayer
        Inherits System.Media.SoundPlayer
    End Class

End Namespace

Namespace OpenNETCF.Media.WaveAudio

    ''' <summary>
    ''' Plays a wave stream in the background. Playing is True from Play until that sound has ended;
    ''' the stream is closed then.
    ''' </summary>
    Public Class Player
        Private isPlaying As Boolean

        Public ReadOnly Property Playing As Boolean
            Get
                Return isPlaying
            End Get
        End Property

        Public Sub Play(ByVal stream As Stream)
            Dim sound As New System.Media.SoundPlayer(stream)
            isPlaying = True
            Dim worker As New Thread(Sub()
                                         Try
                                             sound.PlaySync()
                                         Finally
                                             stream.Close()
                                             isPlaying = False
                                         End Try
                                     End Sub)
            worker.IsBackground = True
            worker.Start()
        End Sub
    End Class

End Namespace
