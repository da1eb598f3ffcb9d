''' <summary>
''' Checks that the main window's device label follows ADB_DEVICE, and that the INI reader and the
''' embedded font work. ResetPhone unsets ADB_DEVICE after each test, so later tests see the default
''' device.
''' </summary>
Public Class StartTests
    <TearDown>
    Public Sub ResetPhone()
        ' As a TearDown this runs even when an assertion fails midway.
        Environment.SetEnvironmentVariable("ADB_DEVICE", Nothing)
    End Sub

    <Test>
    Public Sub MainWindowShowsTheModelOrNoDevice()
        Environment.SetEnvironmentVariable("ADB_DEVICE", "/nonexistent")
        ' Dropping the default instance makes MainForm build a fresh window, so the new ADB_DEVICE
        ' value is read.
        Forms.frm_Main = Nothing
        Assert.AreEqual("No Device Detected", MainForm().lbl_DevInfo.Text)
        Environment.SetEnvironmentVariable("ADB_DEVICE", Nothing)
        Forms.frm_Main = Nothing
        Assert.AreEqual("Falcon X1", MainForm().lbl_DevInfo.Text)
    End Sub
End Class

Public Class IniAndFontTests
    <Test>
    Public Sub IniReadsTheValueOfAKeyOrTheDefault()
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(file, {"[Other]", "Port=1", "", "[Device]", "Model = Falcon X1", "Port=5037"})
        Dim result As New Text.StringBuilder(64)
        ' Only the [Device] section counts, so Port=1 under [Other] is skipped; 4 is the length of
        ' "5037".
        Assert.AreEqual(4, INI.ReadINIFile("Device", "Port", "none", result, 64, file))
        Assert.AreEqual("5037", result.ToString)
        ' Serial is absent, so the default "none" replaces the previous "5037" in result.
        INI.ReadINIFile("Device", "Serial", "none", result, 64, file)
        Assert.AreEqual("none", result.ToString)
    End Sub

    <Test>
    Public Sub CustomFontIsTheEmbeddedFont()
        Assert.AreEqual("DejaVu Serif", CustomFont.GetInstance(12, FontStyle.Regular).FontFamily.Name)
    End Sub
End Class
