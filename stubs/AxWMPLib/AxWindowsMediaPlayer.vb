' STAND-IN for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer), which
' does not exist outside Windows. A player is a device: this one decodes and plays no audio.
' Told a URL, it goes through buffering to playing and raises PlayStateChange as the real control
' does; the position moves on while it plays; a song's length is read from the size its URL
' serves, taken as a 128 kbit/s MP3 (a live stream has none). Only the members Notiloo calls.
Imports System.Windows.Forms

Namespace AxWMPLib

    Public Class _WMPOCXEvents_PlayStateChangeEvent
        Public newState As Integer
        Public Sub New(ByVal newState As Integer)
            Me.newState = newState
        End Sub
    End Class

    Public Delegate Sub _WMPOCXEvents_PlayStateChangeEventHandler(ByVal sender As Object, ByVal e As _WMPOCXEvents_PlayStateChangeEvent)

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        ' Estados do WMP: 1 parado, 2 em pausa, 3 a tocar, 6 a carregar, 8 fim do media.
        Public Event PlayStateChange As _WMPOCXEvents_PlayStateChangeEventHandler
        Public Property OcxState As AxHost.State
        Public ReadOnly Property Ctlcontrols As PlayerControls
        Public ReadOnly Property settings As New Settings
        Public ReadOnly Property currentMedia As New Media
        Public ReadOnly Property playState As Integer

        Private _url As String = ""
        Private WithEvents relogio As New Timer With {.Interval = 250}

        Public Sub New()
            Ctlcontrols = New PlayerControls(Me)
        End Sub

        Public Property URL As String
            Get
                Return _url
            End Get
            Set(ByVal value As String)
                _url = value
                Ctlcontrols.stop()
                Ctlcontrols.play()
            End Set
        End Property

        Friend Sub Estado(ByVal novo As Integer)
            _playState = novo
            relogio.Enabled = (novo = 6 OrElse novo = 3)
            RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent(novo))
        End Sub

        ' A carregar: pede o tamanho do media, depois toca. A tocar: acaba no fim do media.
        Private Sub relogio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles relogio.Tick
            If _playState = 6 Then
                currentMedia.duration = 0
                Try
                    Dim pedido As Net.WebRequest = Net.WebRequest.Create(_url)
                    pedido.Method = "HEAD"
                    pedido.Timeout = 5000
                    Using resposta As Net.WebResponse = pedido.GetResponse()
                        If resposta.ContentLength > 0 Then currentMedia.duration = resposta.ContentLength * 8 / 128000
                    End Using
                Catch ex As Exception
                End Try
                Ctlcontrols.Retoma()
                Estado(3)
            ElseIf currentMedia.duration > 0 AndAlso Ctlcontrols.currentPosition >= currentMedia.duration Then
                Estado(8)
                Ctlcontrols.stop()
            End If
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PlayerControls
        Private ReadOnly player As AxWindowsMediaPlayer
        Private posicao As Double
        Private ReadOnly cronometro As New Diagnostics.Stopwatch

        Friend Sub New(ByVal player As AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        ' Segundos desde o inicio do media.
        Public Property currentPosition As Double
            Get
                Return posicao + cronometro.Elapsed.TotalSeconds
            End Get
            Set(ByVal value As Double)
                posicao = value
                If cronometro.IsRunning Then cronometro.Restart() Else cronometro.Reset()
            End Set
        End Property

        Public Sub play()
            If player.URL = "" Then Exit Sub
            If player.playState = 2 Then
                Retoma()
                player.Estado(3)
            ElseIf player.playState <> 3 Then
                player.Estado(6)
            End If
        End Sub

        Public Sub pause()
            If player.playState <> 3 Then Exit Sub
            posicao = currentPosition
            cronometro.Reset()
            player.Estado(2)
        End Sub

        Public Sub [stop]()
            posicao = 0
            cronometro.Reset()
            If player.playState <> 0 AndAlso player.playState <> 1 Then player.Estado(1)
        End Sub

        Friend Sub Retoma()
            cronometro.Restart()
        End Sub
    End Class

    Public Class Settings
        Public Property mute As Boolean
    End Class

    Public Class Media
        ' Duracao em segundos; 0 numa emissao em direto.
        Public Property duration As Double
    End Class

End Namespace
