''' <summary>
''' Relays media-state events to a remote variable service over SOAP, using text boxes that hold the
''' numeric ids of the target variables rather than their values. The constructor restores those ids
''' and the server name from saved settings, then points the service proxy at the server, then
''' connects the media-state source. Each event reaching ms_OnMSASEvent becomes a write through
''' WriteBoolean or WriteString and can also be logged. btnSave persists the boxes, and btnConnect
''' re-points the proxy after the server box changes.
''' </summary>
Public Class MCEStatus
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The single proxy used by every write; ConnectSoap sets its Url.
    ''' </summary>
    Public IPSVariablen As New WindowsApplication1.IIPSVariableManager.IIPSVariableManagerservice


    Private Sub ms_OnMSASEvent(ByVal sender As System.Object, ByVal e As Microsoft.MediaCenter.Samples.MediaState.MediaStatusEventArgs) Handles ms.OnMSASEvent

        ' The tag picks which variable gets written; tags not listed, and TrackTime, write
        ' nothing.
        Select Case e.Tag.ToString

            'Media Control
            Case "MediaControl"
                If e.Value.ToString = "Play" Then
                    'MediaPlaying
                    WriteBoolean(Me.txtStatus, True)
                    WriteString(Me.txtMedium, e.Session.ToString)
                Else
                    WriteBoolean(Me.txtStatus, False)
                    'MediaPaused/Stopped
                End If

            ' The session name goes to the medium variable both here and when MediaControl reports
            ' Play.
            Case "SessionStart"
                WriteString(Me.txtMedium, e.Session.ToString)
                'MediaSessionStart

            Case "SessionEnd" 'End of Session
                ' Ending a session resets the status and empties medium, title and channel.
                WriteBoolean(Me.txtStatus, False)
                WriteString(Me.txtMedium, "")
                WriteString(Me.txtMediaName, "")
                WriteString(Me.txtChannel, "")
                'MediaSessionEND

            Case "MediaName"
                'Media Title
                WriteString(Me.txtMediaName, e.Value.ToString)
                'MediaTitle
            Case "CurrentPicture"
                WriteString(Me.txtMediaName, e.Value.ToString)
                'CurrentPicture
            Case "TrackNumber"
                ' A channel only applies to TV sessions; in any other session the channel variable
                ' is emptied.
                If e.Session.ToString = "TV" Then
                    'TV Channel
                    WriteString(Me.txtChannel, e.Value.ToString)
                Else
                    WriteString(Me.txtChannel, "")
                End If

            Case "TrackTime"
        End Select

        ' TrackTime is kept out of the log, as well as writing nothing above.
        If Me.chkSniffEvents.Checked = True And Not e.Tag.ToString = "TrackTime" Then
            With Me.txtEvents
                .AppendText(e.Session.ToString & ";" & e.SessionID.ToString & ";" & e.Tag.ToString & ";" & e.Value.ToString & vbCrLf)
                ' Moving the caret to the end lets ScrollToCaret keep the newest line visible.
                .SelectionStart = Me.txtEvents.TextLength
                .ScrollToCaret()
            End With
        End If


    End Sub

    ''' <summary>
    ''' Writes the value to the variable whose id the box holds (WriteString likewise). A box that
    ''' holds no id, empty on the first run or not a number, skips only its own write.
    ''' </summary>
    Private Sub WriteBoolean(ByVal variable As System.Windows.Forms.TextBox, ByVal value As Boolean)
        Dim id As UInt16
        If UInt16.TryParse(variable.Text, id) Then IPSVariablen.WriteVariableBoolean(id, value)
    End Sub

    Private Sub WriteString(ByVal variable As System.Windows.Forms.TextBox, ByVal value As String)
        Dim id As UInt16
        If UInt16.TryParse(variable.Text, id) Then IPSVariablen.WriteVariableString(id, value)
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.txtStatus.Text = GetSetting("MCEStatus", "Status", "Status", "")
        ' Status is read from the "Status" section and the rest from "Settings"; btnSave writes
        ' back to the same sections.
        Me.txtMedium.Text = GetSetting("MCEStatus", "Settings", "Medium", "")
        Me.txtMediaName.Text = GetSetting("MCEStatus", "Settings", "MediaName", "")
        Me.txtChannel.Text = GetSetting("MCEStatus", "Settings", "Channel", "")
        Me.txtServer.Text = GetSetting("MCEStatus", "Settings", "Server", "")

        ' Must come after the server box is filled, since the Url is built from its text.
        ConnectSoap()

        ms = New Microsoft.MediaCenter.Samples.MediaState.MediaState
        ms.Connect()


    End Sub


    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveSetting("MCEStatus", "Settings", "Server", Me.txtServer.Text)
        SaveSetting("MCEStatus", "Status", "Status", Me.txtStatus.Text)
        SaveSetting("MCEStatus", "Settings", "Medium", Me.txtMedium.Text)
        SaveSetting("MCEStatus", "Settings", "MediaName", Me.txtMediaName.Text)
        SaveSetting("MCEStatus", "Settings", "Channel", Me.txtChannel.Text)

    End Sub

    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        ConnectSoap()
    End Sub

    Private Sub ConnectSoap()
        '--- Connect to Webservice
        Try
            ' Setting the Url only changes where later writes go, so an unreachable server shows
            ' up when a write is made.
            IPSVariablen.Url = "http://" + Me.txtServer.Text + ":3773/soap/IIPSVariableManager"
        Catch ex As Exception
            MsgBox("Could not connect to " + Me.txtServer.Text, MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Class
