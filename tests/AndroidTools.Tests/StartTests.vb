Public Class StartTests
    <TearDown>
    Public Sub ResetPhone()
        Environment.SetEnvironmentVariable("ADB_DEVICE", Nothing)
    End Sub

    <Test>
    Public Sub MainWindowShowsTheModelOrNoDevice()
        Environment.SetEnvironmentVariable("ADB_DEVICE", "/nonexistent")
        Forms.frm_Main = Nothing
        Assert.AreEqual("No Device Detected", MainForm().lbl_DevInfo.Text)
        Environment.SetEnvironmentVariable("ADB_DEVICE", Nothing)
        Forms.frm_Main = Nothing
        Assert.AreEqual("Falcon X1", MainForm().lbl_DevInfo.Text)
    End Sub
End Class
