''' <summary>
''' Tests for the ROM dumper window, opened through the main window's button after ADB_DEVICE is set
''' for the phone to use; after each test the window is closed and the variable is unset. A rooted
''' phone shows a green [YES], lists its partitions and storages and enables the dump options. A
''' phone without su, or no phone at all, shows a red [NO] and keeps those options disabled. A dump
''' copies a partition to the chosen PC path by way of phone storage and logs the pull.
''' </summary>
Public Class RomDumperTests
    Private dumper As frm_ROMDumper

    Private Function Open(phone As String) As frm_ROMDumper
        Environment.SetEnvironmentVariable("ADB_DEVICE", phone)
        MainForm().btn_ROMDumper.PerformClick()
        dumper = Forms.frm_ROMDumper
        Return dumper
    End Function

    <TearDown>
    Public Sub CloseAndResetPhone()
        If Not dumper.IsDisposed Then dumper.Close()
        Environment.SetEnvironmentVariable("ADB_DEVICE", Nothing)
    End Sub

    <Test>
    Public Sub RootedPhoneListsPartitionsAndStorages()
        Dim d = Open(Nothing)
        Assert.IsFalse(Forms.frm_Main.Enabled)
        ' The storage combo settling on index 1 is taken as the sign that the window has finished
        ' loading.
        Assert.IsTrue(WaitFor(Function() d.cbxStorage.SelectedIndex = 1))
        Assert.AreEqual("[YES]", d.tssRootStatus.Text)
        Assert.AreEqual(Color.Green, d.tssRootStatus.ForeColor)
        Assert.AreEqual("msm_sdcc.1", d.tssDir.Text)
        CollectionAssert.AreEqual({"boot -> /dev/block/mmcblk0p20", "recovery -> /dev/block/mmcblk0p21"}, d.lbxPartition.Items)
        CollectionAssert.AreEqual({"emulated", "sdcard0"}, d.cbxStorage.Items)
        Assert.AreEqual("IMG", d.cbxConverted.Text)
        Assert.IsTrue(d.gbxDumperOptions.Enabled)
        d.Close()
        Assert.IsTrue(Forms.frm_Main.Enabled)
    End Sub

    <Test>
    Public Sub TwoDumpsInARowCopyThePartitionsToThePC()
        Dim phone As String = CopyDevice()
        Dim d = Open(phone)
        ' A tssTime text starting with a bracket is also awaited, so the timestamp that the log
        ' lines carry is in place before dumping.
        Assert.IsTrue(WaitFor(Function() d.cbxStorage.SelectedIndex = 1 AndAlso d.tssTime.Text.StartsWith("[")))
        Dim pc As String = CopyDevice()
        Dim names = {"boot", "recovery"}, blocks = {"mmcblk0p20", "mmcblk0p21"}
        ' Dumping recovery before boot checks that each new selection clears the PC path and
        ' disables the dump button again.
        For Each i In {1, 0}
            d.lbxPartition.SelectedIndex = i
            Assert.AreEqual("", d.txtPCPath.Text)
            Assert.IsFalse(d.cmdDump.Enabled)
            Dim target As String = IO.Path.Combine(pc, names(i) & ".img")
            d.txtPCPath.Text = target
            ' The button stays disabled after a path is typed into the box, so it is enabled
            ' directly before being clicked.
            d.cmdDump.Enabled = True
            Assert.AreEqual("Dumping " & names(i) & ".img done", CloseMessageBox(AddressOf d.cmdDump.PerformClick))
            CollectionAssert.AreEqual(IO.File.ReadAllBytes(phone & "/dev/block/" & blocks(i)), IO.File.ReadAllBytes(target))
            ' The copy left on phone storage must be gone after the pull, and the main window's
            ' log must show the pull line for it.
            Assert.IsFalse(IO.File.Exists(phone & "/storage/sdcard0/" & names(i) & ".img"))
            StringAssert.Contains("/storage/sdcard0/" & names(i) & ".img: 1 file pulled.", Forms.frm_Main.txt_Logs.Text)
        Next
        StringAssert.IsMatch("\[[^\]]+\] Dumping partition into PC\.\.\.", Forms.frm_Main.txt_Logs.Text)
    End Sub

    <Test>
    Public Sub PhoneWithoutSuOrNoPhoneIsNotRooted()
        ' The first phone is a device copy with the su file left out, and the second is a path
        ' that does not exist.
        For Each phone In {CopyDevice("/system/xbin/su"), "/nonexistent"}
            Dim d = Open(phone)
            Assert.IsTrue(WaitFor(Function() d.tssRootStatus.Text <> ""))
            Assert.AreEqual("[NO]", d.tssRootStatus.Text)
            Assert.AreEqual(Color.Red, d.tssRootStatus.ForeColor)
            Assert.IsFalse(d.gbxDumperOptions.Enabled)
            Assert.IsFalse(d.cmdDump.Enabled)
            d.Close()
        Next
    End Sub
End Class
