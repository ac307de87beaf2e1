''' <summary>
''' Stand-in for the Windows Media Player ActiveX control, which needs COM and Windows and is not
''' to be had here. It keeps the URL it was given and whether it is playing; it plays no sound.
''' </summary>
Public Class AxWindowsMediaPlayer
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Public Property OcxState As System.Windows.Forms.AxHost.State
    Public Property URL As String = ""
    Public ReadOnly Property Ctlcontrols As New WMPControls

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

    ''' <summary>
    ''' The player's play and stop, as the form calls them through Ctlcontrols.
    ''' </summary>
    Public Class WMPControls
        Public Property Playing As Boolean

        Public Sub play()
            Me.Playing = True
        End Sub

        Public Sub [stop]()
            Me.Playing = False
        End Sub
    End Class
End Class
