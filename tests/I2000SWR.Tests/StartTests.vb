''' <summary>
''' With no cfg file, Form1 opens at 583 wide by 565 high in the normal view with the test panel
''' hidden, and reports that no USB sensor was found. It fills the date box with today's long date
''' within two seconds. It then writes the five default cfg lines: True, -1, 0, 565, 583.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartWithoutCfgOpensNormalViewAndWritesDefaults()
        Dim profile As String = Nothing
        Dim f = StartForm(profile)
        Try
            Assert.Equal(New Size(583, 565), f.Size)
            Assert.False(f.P_Test.Visible)
            Assert.Equal("USB not found", f.L_MessUSB.Text.Trim())
            Assert.True(WaitFor(Function() f.DateTextBox.Text = Format(Now, "Long Date"), 2000), f.DateTextBox.Text)
            Dim lines = File.ReadAllLines(Path.Combine(profile, "I2000SWR.cfg"))
            Assert.Equal(New String() {"True", "-1", "0", "565", "583"}, lines.Select(Function(l) l.Trim()).ToArray())
        Finally
            f.Dispose()
        End Try
    End Sub

End Class
