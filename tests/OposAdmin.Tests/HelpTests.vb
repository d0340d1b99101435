Public Class HelpTests
    <Fact>
    Public Sub AboutShowsTheProgramsDetailsAndClosesOnOk()
        FreshRegistry()
        Dim f As OposAdmin.MainForm = OpenMain()
        Dim seen As String = Nothing
        Try
            ' The text is captured inside the callback because OnDialog disposes the dialog after
            ' the click returns.
            OnDialog(Of OposAdmin.AboutForm)(Sub(about)
                                                 seen = about.Text & "|" & about.lblVersion.Text & "|" & about.lblCopyright.Text & "|" & about.lblDescription.Text
                                                 about.cmdOK.PerformClick()
                                                 Assert.False(about.Visible)
                                             End Sub, Sub() f.mnuHelpAbout.PerformClick())
        Finally
            CloseMain(f)
        End Try
        Assert.Equal("About OPOS Administrator|Version 2.0.0.0|Copyright © OposAdmin developers|Creates, edits, tests and programs OPOS scanner and scale profiles.", seen)
    End Sub

    <Fact>
    Public Sub ContentsOpensTheHelpFileInTheViewer()
        FreshRegistry()
        Dim seen As String = DeviceFile("viewer.args")
        Dim viewer As String = DeviceFile("viewer.sh")
        ' The script writes its arguments to viewer.args, so the test can read the path it was
        ' given.
        IO.File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$@"" > """ & seen & """" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & viewer).WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            f.mnuHelpContents.PerformClick()
            ' The viewer runs as another process, so messages are pumped for up to 3000 ms until
            ' the file appears.
            Assert.True(Pump(3000, Function() IO.File.Exists(seen)))
            Assert.Equal("./OposAdmin.chm", IO.File.ReadAllText(seen).Trim())
        Finally
            CloseMain(f)
        End Try
    End Sub
End Class
