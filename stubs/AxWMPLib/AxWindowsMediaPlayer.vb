' Stand-in for the Windows Media Player ActiveX control (AxWMPLib), which needs COM and Windows.
' It plays nothing: play() only raises the events that the real player raises when a stream
' starts, so the forms' own handlers run.
Namespace AxWMPLib

    Public Class _WMPOCXEvents_BufferingEvent
    End Class

    Public Class _WMPOCXEvents_DisconnectEvent
    End Class

    Public Class _WMPOCXEvents_MediaErrorEvent
    End Class

    Public Class _WMPOCXEvents_MediaChangeEvent
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event Buffering As EventHandler(Of _WMPOCXEvents_BufferingEvent)
        Public Event Disconnect As EventHandler(Of _WMPOCXEvents_DisconnectEvent)
        Public Event ErrorEvent As EventHandler
        Public Event MediaError As EventHandler(Of _WMPOCXEvents_MediaErrorEvent)
        Public Event MediaChange As EventHandler(Of _WMPOCXEvents_MediaChangeEvent)
        Public Event StatusChange As EventHandler
        Public Event PlayerReconnect As EventHandler

        ''' <summary>
        ''' Setting URL starts nothing in this stub, unlike the real control, which with autoStart
        ''' on starts playing once URL is set.
        ''' </summary>
        Public Property URL As String = ""
        Public Property fullScreen As Boolean
        Public Property OcxState As System.Windows.Forms.AxHost.State
        Public ReadOnly Property Ctlcontrols As PlayerControls

        Public Sub New()
            Ctlcontrols = New PlayerControls(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Friend Sub Play()
            If String.IsNullOrEmpty(URL) Then
                RaiseEvent MediaError(Me, New _WMPOCXEvents_MediaErrorEvent())
            Else
                RaiseEvent Buffering(Me, New _WMPOCXEvents_BufferingEvent())
                RaiseEvent MediaChange(Me, New _WMPOCXEvents_MediaChangeEvent())
            End If
        End Sub

        Public Class PlayerControls
            Private ReadOnly player As AxWindowsMediaPlayer

            Friend Sub New(ByVal player As AxWindowsMediaPlayer)
                Me.player = player
            End Sub

            Public Sub play()
                player.Play()
            End Sub

            ''' <summary>
            ''' Empty here; the real stop halts the current stream.
            ''' </summary>
            Public Sub [stop]()
            End Sub
        End Class
    End Class
End Namespace
