Imports System.Collections.Concurrent
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' Settings saved for one test, deleted again when it ends, and the form's controls by name.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Sub SaveSettings(ByVal server As String)
        SaveSetting("MCEStatus", "Settings", "Server", server)
        SaveSetting("MCEStatus", "Status", "Status", "11")
        SaveSetting("MCEStatus", "Settings", "Medium", "12")
        SaveSetting("MCEStatus", "Settings", "MediaName", "13")
        SaveSetting("MCEStatus", "Settings", "Channel", "14")
    End Sub

    Protected Shared Function Box(ByVal form As MCEStatus, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Shows the form on its Settings tab, where the buttons can be clicked.</summary>
    Protected Shared Sub ShowSettings(ByVal form As MCEStatus)
        form.Show()
        CType(Box(form, "tabMain"), TabControl).SelectedIndex = 1
        Application.DoEvents()
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        DeleteSetting("MCEStatus")
    End Sub

End Class

''' <summary>Standard input for the MediaState stand-in: lines written here are read there.</summary>
Public Class LineFeed
    Inherits TextReader

    Private ReadOnly lines As New BlockingCollection(Of String)

    Public Sub Send(ByVal line As String)
        lines.Add(line)
    End Sub

    ''' <summary>Ends the input, which ends the stand-in's reading thread.</summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        lines.CompleteAdding()
    End Sub

    Public Overrides Function ReadLine() As String
        Dim line As String = Nothing
        lines.TryTake(line, Timeout.Infinite)
        Return line
    End Function

End Class
