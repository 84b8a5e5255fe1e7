' Stand-in for Windows Media Center's media state service (Microsoft.MediaCenter.Samples.MediaState),
' which needs Media Center itself. Connect reads events as lines Session;SessionID;Tag;Value from
' standard input and raises OnMSASEvent for each.
Imports System.IO
Imports System.Threading

Public Class MediaStatusEventArgs
    Inherits EventArgs

    Public Property Session As String
    Public Property SessionID As String
    Public Property Tag As String
    Public Property Value As String
End Class

Public Class MediaState

    Public Event OnMSASEvent(ByVal sender As Object, ByVal e As MediaStatusEventArgs)

    ''' <summary>
    ''' Starts a background thread that reads standard input up to its end. Each event is posted to
    ''' the SynchronizationContext current here (the form's UI thread), or raised directly where
    ''' there is none.
    ''' </summary>
    Public Sub Connect()
        Dim context As SynchronizationContext = SynchronizationContext.Current
        Dim input As TextReader = Console.In
        Dim reader As New Thread(
            Sub()
                Dim line As String = input.ReadLine()
                While line IsNot Nothing
                    Dim fields() As String = line.Split(New Char() {";"c}, 4)
                    If fields.Length = 4 Then
                        Dim e As New MediaStatusEventArgs With {.Session = fields(0), .SessionID = fields(1), .Tag = fields(2), .Value = fields(3)}
                        If context Is Nothing Then
                            RaiseEvent OnMSASEvent(Me, e)
                        Else
                            context.Post(Sub(state) RaiseEvent OnMSASEvent(Me, e), Nothing)
                        End If
                    End If
                    line = input.ReadLine()
                End While
            End Sub)
        reader.IsBackground = True
        reader.Start()
    End Sub

End Class
