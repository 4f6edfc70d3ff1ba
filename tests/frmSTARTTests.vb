Imports System.IO
Imports System.Reflection
Imports Xunit

''' <summary>
''' Each test drives frmSTART through its protected event methods and checks the files and processes
''' those events produce, all resolved against the application's startup folder.
''' </summary>
Public Class frmSTARTTests
    ' Calls a control's protected On<Event> method, as a user's click does, and rethrows what the handler throws.
    Private Shared Sub Raise(ByVal c As Control, ByVal onEvent As String, ByVal e As EventArgs)
        Try
            c.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
        Catch ex As TargetInvocationException
            ' Rethrowing the inner exception lets Assert.Throws see the handler's own exception
            ' type instead of the reflection wrapper.
            Throw ex.InnerException
        End Try
    End Sub

    Private Shared Function Place(ByVal name As String) As String
        Return Path.Combine(Application.StartupPath, name)
    End Function

    <Fact>
    Public Sub StartWindowHoldsItsControls()
        Using f As New frmSTART()
            For Each name In {"Button1", "Button3", "LinkLabel1", "LinkLabel3", "PictureBox6"}
                Assert.True(f.Controls.ContainsKey(name), name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PictureClickBacksUpDataFileAndZip()
        Dim zip As Byte() = {80, 75, 5, 6, 1, 2}
        File.WriteAllText(Place("Calvivio402.mng"), "data")
        ' The zip bytes are compared exactly after the click, so any change made while copying
        ' fails the test.
        File.WriteAllBytes(Place("bacKUpCalvivio402.zip"), zip)
        Try
            Using f As New frmSTART()
                Raise(f.Controls("PictureBox6"), "OnClick", EventArgs.Empty)
            End Using
            ' The click is expected to copy the data file to a name without extension and the zip
            ' to the matching .zip name.
            Assert.Equal("data", File.ReadAllText(Place("BackUpCalvivio402_")))
            Assert.Equal(zip, File.ReadAllBytes(Place("BackUpCalvivio402_.zip")))
        Finally
            ' Cleanup runs even when an assertion fails, so later tests start without these files.
            For Each name In {"Calvivio402.mng", "bacKUpCalvivio402.zip", "BackUpCalvivio402_", "BackUpCalvivio402_.zip"}
                File.Delete(Place(name))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub PictureClickWithoutDataFileThrowsAndWritesNothing()
        ' With the data file gone the click must throw, and the backup must not be created.
        File.Delete(Place("Calvivio402.mng"))
        Using f As New frmSTART()
            Assert.Throws(Of FileNotFoundException)(Sub() Raise(f.Controls("PictureBox6"), "OnClick", EventArgs.Empty))
        End Using
        Assert.False(File.Exists(Place("BackUpCalvivio402_")))
    End Sub

    <Fact>
    Public Sub SoftwareLinkOpensVendorPage()
        Dim script = Path.GetTempFileName()
        Dim output = Path.GetTempFileName()
        File.WriteAllText(script, "echo ""$1"" > """ & output & """" & vbLf)
        ' xdg-open honours BROWSER, so this script records the URL it is given in the output file
        ' instead of launching a browser.
        Environment.SetEnvironmentVariable("BROWSER", "sh " & script)
        Try
            Using f As New frmSTART()
                Dim link = CType(f.Controls("LinkLabel3"), LinkLabel)
                Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
            End Using
            ' The opener runs as a separate process, so the file is polled every 100 ms for up to
            ' 10 seconds before asserting.
            Dim deadline = DateTime.Now.AddSeconds(10)
            While File.ReadAllText(output).Trim() = "" AndAlso DateTime.Now < deadline
                Threading.Thread.Sleep(100)
            End While
            Assert.Equal("http://www.vendor.example/group/software/", File.ReadAllText(output).Trim())
        Finally
            File.Delete(script)
            File.Delete(output)
        End Try
    End Sub
End Class
