Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class SettingsTests
    Inherits FormTest

    ''' <summary>
    ''' Empty input gives the MediaState reader its end at once, so no events arrive during these
    ''' tests.
    ''' </summary>
    Public Sub New()
        Console.SetIn(New StringReader(""))
    End Sub

    <Fact>
    Public Sub StartLoadsTheSavedSettingsAndPointsTheProxyAtTheServer()
        ' Another server than the proxy's default localhost, so that the Url shows the start's own connect.
        SaveSettings("mediapc")
        ' The constructor loads the five saved settings into the boxes and then builds the proxy
        ' URL from the server box.
        Using form As New MCEStatus
            Assert.Equal({"mediapc", "11", "12", "13", "14"}, {Box(form, "txtServer").Text, Box(form, "txtStatus").Text, Box(form, "txtMedium").Text, Box(form, "txtMediaName").Text, Box(form, "txtChannel").Text})
            Assert.Equal("http://mediapc:3773/soap/IIPSVariableManager", form.IPSVariablen.Url)
        End Using
    End Sub

    <Fact>
    Public Sub SaveKeepsTheFiveBoxesForTheNextStart()
        SaveSettings("localhost")
        Using form As New MCEStatus
            ShowSettings(form)
            Box(form, "txtServer").Text = "mediapc"
            Box(form, "txtStatus").Text = "21"
            Box(form, "txtMedium").Text = "22"
            Box(form, "txtMediaName").Text = "23"
            Box(form, "txtChannel").Text = "24"
            ' Save writes Status to its own "Status" section. Reading it back on a new form proves
            ' that every section and key matches the reads in New.
            CType(Box(form, "btnSave"), Button).PerformClick()
        End Using
        ' A fresh form reads only the saved settings, so these values can only have come from the
        ' Save click.
        Using form As New MCEStatus
            Assert.Equal({"mediapc", "21", "22", "23", "24"}, {Box(form, "txtServer").Text, Box(form, "txtStatus").Text, Box(form, "txtMedium").Text, Box(form, "txtMediaName").Text, Box(form, "txtChannel").Text})
        End Using
    End Sub

    <Fact>
    Public Sub ConnectMovesTheProxyToTheServerTyped()
        SaveSettings("localhost")
        Using form As New MCEStatus
            ShowSettings(form)
            Box(form, "txtServer").Text = "mediapc"
            ' Connect rebuilds the URL from whatever the box holds at that moment.
            CType(Box(form, "btnConnect"), Button).PerformClick()
            Assert.Equal("http://mediapc:3773/soap/IIPSVariableManager", form.IPSVariablen.Url)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectWithNoServerShowsCouldNotConnectAndKeepsTheUrl()
        SaveSettings("localhost")
        ' A Windows Forms timer ticks on the UI thread, and it keeps ticking while the modal
        ' message box runs its own message loop.
        Using form As New MCEStatus, closer As New Timer With {.Interval = 100}
            ShowSettings(form)
            Dim shown As String = Nothing
            ' Closes the modal message box, which under mono is a form keeping its text in msgbox_text.
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                            If open IsNot form Then
                                                shown = CStr(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(open))
                                                open.Close()
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            ' The test expects setting the Url to throw for an address with an empty host, which
            ' sends ConnectSoap into its Catch.
            Box(form, "txtServer").Text = ""
            CType(Box(form, "btnConnect"), Button).PerformClick()
            ' The box is empty, so the message ends right after "to ".
            Assert.Equal("Could not connect to ", shown)
            ' The failed assignment leaves the localhost URL that the constructor set.
            Assert.Equal("http://localhost:3773/soap/IIPSVariableManager", form.IPSVariablen.Url)
        End Using
    End Sub

End Class
