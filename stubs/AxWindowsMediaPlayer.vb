' Stand-in for the Windows Media Player ActiveX control (AxWMPLib and WMPLib), which needs COM and
' Windows. It plays no audio: it writes each start and stop to standard output and keeps the URL
' and whether it plays, where a test can read them.
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms

Namespace WMPLib
    Public Interface IWMPControls
        Sub [stop]()
    End Interface
End Namespace

Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize, WMPLib.IWMPControls

        Private strURL As String = ""

        Public Property OcxState As AxHost.State

        Public ReadOnly Property Playing As Boolean

        ' Setting URL starts playback, as the control does by default; a missing file does not play.
        Public Property URL As String
            Get
                Return strURL
            End Get
            Set(ByVal value As String)
                strURL = value
                _Playing = File.Exists(value)
                Console.WriteLine("play " & value & If(_Playing, " (file found)", " (file missing)"))
            End Set
        End Property

        Public ReadOnly Property Ctlcontrols As WMPLib.IWMPControls
            Get
                Return Me
            End Get
        End Property

        Private Sub StopPlaying() Implements WMPLib.IWMPControls.stop
            _Playing = False
            Console.WriteLine("stop " & strURL)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
