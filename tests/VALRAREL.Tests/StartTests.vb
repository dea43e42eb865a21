''' <summary>
''' Checks that the form opens with its caption and twelve pages, and that focusing the first year
''' box enables the input panel.
''' </summary>
Public Class StartTests
    <Fact>
    Sub StartsWithTwelvePagesAndTextBoxFocusRunsThroughTheDeviceStandIns()
        Using f = Ui.Start()
            Assert.Equal("和暦・尺貫 v4.5.1 cf1", f.Text)
            Assert.Equal(12, f.TabControlWa.TabPages.Count)
            f.TextBoxWa1.Focus()
            Application.DoEvents()
            Assert.True(f.TextBoxWa1.Focused)
            Assert.True(f.InputPanel.Enabled)
        End Using
    End Sub
End Class
