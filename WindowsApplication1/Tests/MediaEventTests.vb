Imports System.Collections.Concurrent
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

''' <summary>The IP-Symcon stand-in on port 3773, and each line it prints.</summary>
Public Class IPSymconStandIn
    Implements IDisposable

    Public ReadOnly Printed As New BlockingCollection(Of String)
    Private ReadOnly server As Process

    Public Sub New()
        ' UseShellExecute must be False for standard output to be redirected. Without the
        ' redirect, OutputDataReceived never fires.
        server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IPSymcon.exe") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' e.Data is Nothing when the output stream ends, so only real lines are queued.
        AddHandler server.OutputDataReceived, Sub(sender, e) If e.Data IsNot Nothing Then Printed.Add(e.Data)
        server.BeginOutputReadLine()
        Dim listening As String = Nothing
        ' Waits up to 10 seconds for the banner so that no test sends before the listener has
        ' started. The result is not checked, so a slow start simply goes on.
        Printed.TryTake(listening, 10000)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
    End Sub

End Class

Public Class MediaEventTests
    Inherits FormTest
    Implements IClassFixture(Of IPSymconStandIn)

    ' An event whose write closes each batch: MediaName writes the MediaName variable, 13.
    Private Const Marker As String = "Test;0;MediaName;done"
    Private Const MarkerWrite As String = "WriteVariableString 13 = done"

    Private ReadOnly server As IPSymconStandIn
    Private ReadOnly feed As New LineFeed
    Private ReadOnly form As MCEStatus

    Public Sub New(ByVal server As IPSymconStandIn)
        Me.server = server
        SaveSettings("localhost")
        ' This must come before the form is built. MediaState.Connect captures the current context
        ' and posts each event to it, and the DoEvents loop in Writes then runs those events on
        ' this thread.
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        ' Connect reads Console.In when the form is constructed, so the feed must be in place
        ' first.
        Console.SetIn(feed)
        form = New MCEStatus
    End Sub

    ''' <summary>
    ''' Feeds the lines and the marker to the program's standard input, pumps the form's events and
    ''' returns the writes the stand-in printed before the marker's, waiting 10 seconds at most.
    ''' </summary>
    Private Function Writes(ByVal ParamArray lines() As String) As String()
        ' The marker goes last. Events are posted in order to one thread, so its write follows
        ' every write caused by the lines before it.
        For Each line As String In lines.Concat({Marker})
            feed.Send(line)
        Next
        Dim result As New List(Of String)
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Dim printed As String = Nothing
        While Date.Now < deadline
            Application.DoEvents()
            ' Short 20 ms waits keep the loop pumping while output trickles in.
            If server.Printed.TryTake(printed, 20) Then
                If printed = MarkerWrite Then Exit While
                result.Add(printed)
            End If
        End While
        ' If the deadline passed, printed is the last line taken or Nothing, and this assertion
        ' fails.
        Assert.Equal(MarkerWrite, printed)
        Return result.ToArray()
    End Function

    <Fact>
    Public Sub PlaySetsStatusAndMediumAnyOtherControlClearsStatus()
        ' Play writes status true and then the medium. Pause, like any other control value, only
        ' writes status false.
        Assert.Equal({"WriteVariableBoolean 11 = true", "WriteVariableString 12 = DVD", "WriteVariableBoolean 11 = false"}, Writes("DVD;1;MediaControl;Play", "DVD;1;MediaControl;Pause"))
    End Sub

    <Fact>
    Public Sub SessionStartSetsTheMediumSessionEndClearsAllFour()
        ' SessionEnd writes all four variables in the order status, medium, media name, channel.
        Assert.Equal({"WriteVariableString 12 = TV", "WriteVariableBoolean 11 = false", "WriteVariableString 12 = ", "WriteVariableString 13 = ", "WriteVariableString 14 = "}, Writes("TV;2;SessionStart;", "TV;2;SessionEnd;"))
    End Sub

    <Fact>
    Public Sub AnEmptyVariableIdSkipsOnlyItsOwnWrite()
        ' An empty box fails UInt16.TryParse, so only the medium write (id 12) is dropped. The
        ' marker still works because it uses box 13.
        Box(form, "txtMedium").Text = ""
        Assert.Equal({"WriteVariableBoolean 11 = false", "WriteVariableString 13 = ", "WriteVariableString 14 = "}, Writes("TV;2;SessionEnd;"))
    End Sub

    <Fact>
    Public Sub MediaNameAndCurrentPictureSetTheMediaName()
        Assert.Equal({"WriteVariableString 13 = Song", "WriteVariableString 13 = Beach.jpg"}, Writes("Music;3;MediaName;Song", "Pictures;4;CurrentPicture;Beach.jpg"))
    End Sub

    <Fact>
    Public Sub TrackNumberSetsTheChannelInTVAndBlanksItElsewhere()
        ' In TV the value 7 becomes the channel. In Music the track number 3 is replaced by an
        ' empty channel.
        Assert.Equal({"WriteVariableString 14 = 7", "WriteVariableString 14 = "}, Writes("TV;5;TrackNumber;7", "Music;6;TrackNumber;3"))
    End Sub

    <Fact>
    Public Sub SniffEventsLogsEveryEventButTrackTimeOnlyWhileChecked()
        ' While the box is unchecked, events make their writes but nothing is logged.
        Writes("TV;1;MediaName;News")
        Assert.Equal("", Box(form, "txtEvents").Text)
        CType(Box(form, "chkSniffEvents"), CheckBox).Checked = True
        ' TrackTime writes nothing, so only SessionStart's write remains.
        Assert.Equal({"WriteVariableString 12 = TV"}, Writes("TV;1;TrackTime;42", "TV;1;SessionStart;"))
        ' The log holds SessionStart and the marker, each ending in vbCrLf, so the split ends in
        ' an empty string. Splitting on vbLf as well accepts either line ending.
        Assert.Equal({"TV;1;SessionStart;", Marker, ""}, Box(form, "txtEvents").Text.Split({vbCrLf, vbLf}, StringSplitOptions.None))
    End Sub

    ''' <summary>
    ''' Disposing the feed completes its queue, which ends MediaState's reading thread. The base
    ''' class then deletes the saved settings.
    ''' </summary>
    Public Overrides Sub Dispose()
        form.Dispose()
        feed.Dispose()
        MyBase.Dispose()
    End Sub

End Class
