''' <summary>
''' Exercises the device-info window against the device data the assertions expect, opening it once
''' through the main window's button and keeping it open for every ordered test. Its panels fill in
''' while the tests run, so each test first waits through WaitFor until the boxes it reads have left
''' the "Loading" text, or some other sign of completion holds, before asserting. Later tests depend
''' on earlier ones: the gfx test puts back the label and combo state it changes, and the last test
''' closes the window. DeviceInfoFaultTests instead builds fresh windows and calls one loader
''' directly, with ADB_DEVICE set to an edited device copy or a missing path.
''' </summary>
Public Class DeviceInfoTests
    Private info As frm_DeviceInfo

    <OneTimeSetUp>
    Public Sub OpenFromMainWindow()
        Forms.frm_Main = Nothing
        MainForm().btn_DeviceInfo.PerformClick()
        info = Forms.frm_DeviceInfo
        Assert.IsFalse(Forms.frm_Main.Enabled)
    End Sub

    <OneTimeTearDown>
    Public Sub CloseAll()
        If Not info.IsDisposed Then info.Close()
    End Sub

    ''' <summary>
    ''' A box counts as loaded once its text is anything but the "Loading" placeholder, including
    ''' empty or "Not Available".
    ''' </summary>
    Private Function Done(box As TextBox) As Boolean
        Return box.Text <> "Loading"
    End Function

    ''' <summary>The box that each text loader fills last.</summary>
    Private Function LastBoxes() As TextBox()
        Return {info.txt_VmallocChunk, info.txt_batt_tech, info.txt_pwr_mHoldingDisplaySuspendBlocker, info.txt_pwr_mScreenBrightnessSettingDefault}
    End Function

    Private Function AllLoaded() As Boolean
        ' Full-refresh check: the custominver box shows "Not Available", the last box of each text
        ' loader is filled, the combo is enabled with three packages, and the grid has exactly two
        ' rows with no "sentinel" row first. The refresh test resets each of these to a not-loaded
        ' state beforehand so that only a real reload can satisfy it.
        Return info.txt_ow_custominver.Text = "Not Available" AndAlso LastBoxes().All(AddressOf Done) AndAlso
            info.cobo_packageactive.Enabled AndAlso info.cobo_packageactive.Items.Count = 3 AndAlso
            info.Dgv_Account.RowCount = 2 AndAlso info.Dgv_Account.Rows(0).Cells(0).Value <> "sentinel"
    End Function

    <Test, Order(1)>
    Public Sub OverviewShowsTheBuildProperties()
        ' The custominver box reading "Not Available" is taken as the sign that the overview has
        ' finished filling.
        Assert.IsTrue(WaitFor(Function() info.txt_ow_custominver.Text = "Not Available"))
        Assert.AreEqual("Falcon X1", info.txt_ow_productmodel.Text)
        Assert.AreEqual("acme", info.txt_ow_productbrand.Text)
        Assert.AreEqual("6.0.1", info.txt_ow_androidversion.Text)
        Assert.AreEqual("23", info.txt_ow_sdk.Text)
        Assert.AreEqual("msm8994", info.txt_ow_platform.Text)
        Assert.AreEqual("armeabi-v7a,armeabi", info.txt_ow_cpu32.Text)
        Assert.AreEqual("MMB29M", info.txt_ow_buildid.Text)
        ' The colon step of CMDRL cuts a value at its first colon, as it does for "key: value" lines.
        Assert.AreEqual("6.0.1/MMB29M/2498129user/release-keys", info.txt_ow_fingerprint.Text)
        Assert.AreEqual("1.2.0", info.txt_ow_customextver.Text)
        ' A property the device has shows in an enabled box, while a missing one shows "Not
        ' Available" in a disabled box.
        Assert.IsTrue(info.txt_ow_customextver.Enabled)
        Assert.IsFalse(info.txt_ow_custominver.Enabled)
    End Sub

    <Test, Order(2)>
    Public Sub FeaturesListsHaveTheirPrefixesCut()
        Dim lists = {info.List_HardwareFeatures, info.List_SoftwareFeatures, info.List_SDKFeatures, info.List_PlatformFeatures, info.List_GoogleFeatures}
        Assert.IsTrue(WaitFor(Function() lists.All(Function(l) l.Enabled AndAlso l.Items.Count > 0)))
        ' The name camera shows up in both the hardware and SDK lists, so items are sorted by
        ' their prefix and each one keeps only the part after it, in the device's order.
        CollectionAssert.AreEqual({"bluetooth", "camera", "wifi"}, info.List_HardwareFeatures.Items)
        CollectionAssert.AreEqual({"live_wallpaper", "webview"}, info.List_SoftwareFeatures.Items)
        CollectionAssert.AreEqual({"camera"}, info.List_SDKFeatures.Items)
        CollectionAssert.AreEqual({"sensors"}, info.List_PlatformFeatures.Items)
        CollectionAssert.AreEqual({"GOOGLE_BUILD", "EXCHANGE_6_2"}, info.List_GoogleFeatures.Items)
    End Sub

    <Test, Order(3)>
    Public Sub MemoryShowsTheNumbersWithoutKB()
        ' VmallocChunk is the box the memory loader fills last, so every other memory box is
        ' filled once it is.
        Assert.IsTrue(WaitFor(Function() Done(info.txt_VmallocChunk)))
        ' Each value is the number from the kB line with the unit text removed.
        Assert.AreEqual("3809120", info.txt_memTotal.Text)
        Assert.AreEqual("1234560", info.txt_Cached.Text)
        Assert.AreEqual("1023456", info.txt_Activean.Text)
        Assert.AreEqual("4", info.txt_Writeback.Text)
        Assert.AreEqual("45678901", info.txt_CommitAs.Text)
        Assert.AreEqual("258600000", info.txt_VmallocChunk.Text)
    End Sub

    <Test, Order(4)>
    Public Sub BatteryShowsEachValueAfterItsColon()
        Assert.IsTrue(WaitFor(Function() Done(info.txt_batt_tech)))
        Assert.AreEqual("false", info.txt_batt_ACPowered.Text)
        Assert.AreEqual("true", info.txt_batt_USBPowered.Text)
        Assert.AreEqual("2", info.txt_batt_status.Text)
        Assert.AreEqual("85", info.txt_batt_level.Text)
        Assert.AreEqual("4123", info.txt_batt_voltage.Text)
        Assert.AreEqual("Li-ion", info.txt_batt_tech.Text)
    End Sub

    <Test, Order(5)>
    Public Sub PowerShowsEachValueAfterItsEquals()
        ' These are the last boxes of the two loaders that fill the power panel, so both are
        ' awaited.
        Assert.IsTrue(WaitFor(Function() Done(info.txt_pwr_mHoldingDisplaySuspendBlocker) AndAlso Done(info.txt_pwr_mScreenBrightnessSettingDefault)))
        Assert.AreEqual("0x0", info.txt_pwr_dirty.Text)
        Assert.AreEqual("Awake", info.txt_pwr_Wakefulness.Text)
        Assert.AreEqual("123456", info.txt_pwr_mLastWakeTime.Text)
        Assert.AreEqual("120000", info.txt_pwr_mLastUserActivityTime.Text)
        Assert.AreEqual("false", info.txt_pwr_mHoldingDisplaySuspendBlocker.Text)
        Assert.AreEqual("2147483647", info.txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin.Text)
        ' The value is kept exactly as the device prints it, with all of its float digits.
        Assert.AreEqual("0.20000005", info.txt_pwr_mMaximumScreenDimRatioConfig.Text)
        Assert.AreEqual("102", info.txt_pwr_mScreenBrightnessSetting.Text)
        Assert.AreEqual("255", info.txt_mScreenBrightnessSettingMaximum.Text)
    End Sub

    <Test, Order(6)>
    Public Sub GfxShowsTheStatsOfTheChosenPackage()
        Dim packages = info.cobo_packageactive
        Assert.IsTrue(WaitFor(Function() packages.Enabled AndAlso packages.Items.Count = 3))
        CollectionAssert.AreEquivalent({"com.android.settings", "com.android.chrome", "com.example.notes"}, packages.Items)
        ' Selecting a package fills the stats box with that package's frame statistics.
        packages.SelectedItem = "com.android.settings"
        StringAssert.Contains("Total frames rendered: 120", info.txt_gfxdumpinfo.Text)
        Dim shown As String = info.txt_gfxdumpinfo.Text
        ' A package name containing a semicolon must leave the stats already shown unchanged.
        packages.Items.Add("com.example;reboot")
        packages.SelectedItem = "com.example;reboot"
        Assert.AreEqual(shown, info.txt_gfxdumpinfo.Text)
        ' With the main label reading "No Device Detected", a selection disables the combo and
        ' leaves the stats as they were.
        Forms.frm_Main.lbl_DevInfo.Text = "No Device Detected"
        packages.SelectedItem = "com.android.chrome"
        Assert.IsFalse(packages.Enabled)
        Assert.AreEqual(shown, info.txt_gfxdumpinfo.Text)
        ' The list, selection, label and Enabled state are put back because later ordered tests
        ' share this window, and AllLoaded expects three packages and an enabled combo.
        packages.Items.Remove("com.example;reboot")
        packages.SelectedIndex = -1
        Forms.frm_Main.lbl_DevInfo.Text = "Falcon X1"
        packages.Enabled = True
    End Sub

    <Test, Order(7)>
    Public Sub AccountsAreListedOnceAfterRefresh()
        Assert.IsTrue(WaitFor(AddressOf AllLoaded))
        Dim rows = info.Dgv_Account.Rows
        Assert.AreEqual(2, rows.Count)
        ' The grid holds one row per account, with the name in the first cell and the type in the
        ' second; the type is trimmed before it is compared.
        Assert.AreEqual({"jane.doe@gmail.com", "com.google", "work", "com.android.exchange"},
                        {rows(0).Cells(0).Value, rows(0).Cells(1).Value.Trim, rows(1).Cells(0).Value, rows(1).Cells(1).Value.Trim})
        ' Every completion sign is set back to a not-loaded state and an extra package and a
        ' sentinel row are added, so AllLoaded passes only after refresh has reloaded each panel,
        ' refilled the package list to three items and rebuilt the grid without duplicate
        ' accounts.
        For Each box In LastBoxes()
            box.Text = "Loading"
        Next
        info.txt_ow_custominver.Text = "Loading"
        info.cobo_packageactive.Items.Add("com.example.gone")
        info.cobo_packageactive.SelectedItem = "com.android.settings"
        rows.Insert(0, "sentinel", "x")
        info.btn_refresh.PerformClick()
        Assert.IsTrue(WaitFor(AddressOf AllLoaded))
        ' Row 1 still being work shows that the rebuilt grid holds the same two accounts in the
        ' same order.
        Assert.AreEqual("work", rows(1).Cells(0).Value)
    End Sub

    <Test, Order(8)>
    Public Sub RefreshWithoutDeviceAsksToConnectIt()
        info.txt_memTotal.Text = "Loading"
        ' Refresh reads the main label to decide whether a device is connected, so setting it here
        ' stands in for unplugging the phone.
        Forms.frm_Main.lbl_DevInfo.Text = "No Device Detected"
        Dim message As String = CloseMessageBox(AddressOf info.btn_refresh.PerformClick)
        Forms.frm_Main.lbl_DevInfo.Text = "Falcon X1"
        Assert.AreEqual("Please connect your device", message)
        ' The shorter wait must run out: without a device, refresh reloads nothing, so the box
        ' keeps its "Loading" text.
        Assert.IsFalse(WaitFor(Function() Done(info.txt_memTotal), 2))
    End Sub

    <Test, Order(9)>
    Public Sub ClosingEnablesTheMainWindow()
        ' Closing the window is what enables the main window again after its button disabled it.
        info.Close()
        Assert.IsTrue(Forms.frm_Main.Enabled)
    End Sub
End Class

''' <summary>
''' Tests that do without the shared window: each one builds a new frm_DeviceInfo and runs one
''' loader directly, with ADB_DEVICE set to a chosen device path.
''' </summary>
Public Class DeviceInfoFaultTests
    <TearDown>
    Public Sub ResetPhone()
        ' The variable is unset after each test so that no later test sees a leftover ADB_DEVICE
        ' value.
        Environment.SetEnvironmentVariable("ADB_DEVICE", Nothing)
    End Sub

    <Test>
    Public Sub MissingKeyLeavesItsBoxEmptyAndThePanelGoesOn()
        Dim phone As String = CopyDevice()
        Dim battery As String = phone & "/data/dumpsys/battery"
        ' Every battery line that mentions present is dropped, so that key is missing from the
        ' battery output.
        IO.File.WriteAllLines(battery, IO.File.ReadAllLines(battery).Where(Function(l) Not l.Contains("present")))
        Environment.SetEnvironmentVariable("ADB_DEVICE", phone)
        Dim info As New frm_DeviceInfo()
        info.BatteryInfo()
        ' The missing key leaves its own box empty, and the values after it, such as the
        ' technology, are still filled.
        Assert.AreEqual("", info.txt_batt_present.Text)
        Assert.AreEqual("Li-ion", info.txt_batt_tech.Text)
    End Sub

    <Test>
    Public Sub WithoutPhoneTheOverviewShowsNotAvailable()
        ' With ADB_DEVICE set to a path that does not exist, every text box on the overview must
        ' show a disabled "Not Available".
        Environment.SetEnvironmentVariable("ADB_DEVICE", "/nonexistent")
        Dim info As New frm_DeviceInfo()
        info.DeviceOverview()
        For Each box In info.Tab_Overview.Controls.OfType(Of TextBox)()
            Assert.AreEqual("Not Available", box.Text)
            Assert.IsFalse(box.Enabled)
        Next
    End Sub
End Class
