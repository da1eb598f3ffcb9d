''' <summary>
''' Tests for the build.prop tweak window, opened through the main window's button before each test,
''' so the main window starts disabled and its build.prop text holds one known line. Saving appends
''' each ticked tweak as a comment heading, its property line and a blank line, then enables the
''' main window again; cancelling appends nothing.
''' </summary>
Public Class BuildPropTweaksTests
    Private tweaks As frm_buildprop_tweaks

    <SetUp>
    Public Sub OpenFromMainWindow()
        Dim main = MainForm()
        main.txt_buildprop.Text = "ro.product.model=Falcon X1"
        main.btn_BuildPropTweaks.PerformClick()
        Assert.IsFalse(main.Enabled)
        tweaks = Forms.frm_buildprop_tweaks
    End Sub

    <TearDown>
    Public Sub CloseWindow()
        If Not tweaks.IsDisposed Then tweaks.Close()
    End Sub

    <Test>
    Public Sub SaveAppendsTheTickedGroupsInListOrder()
        ' Ticking items 26, 1 and 10 in that order checks that the saved text follows the list's
        ' item order rather than the order of ticking.
        For Each i In {26, 1, 10}
            tweaks.clb_BuildPropTweaks.SetItemChecked(i, True)
        Next
        Assert.AreEqual("3 Tweaks Added!" & vbNewLine & "Values added on last lines", CloseMessageBox(AddressOf tweaks.btn_save.PerformClick))
        Dim nl As String = Environment.NewLine
        ' Each group ends with an extra newline, so the saved text ends with a blank line.
        Assert.AreEqual("ro.product.model=Falcon X1" & nl & "#Hardware Power Saving" & nl & "ro.config.hw_power_saving=true" & nl & nl &
                        "#Increase JPG Quality" & nl & "ro.media.enc.jpeg.quality=100" & nl & nl &
                        "#Disable Scrolling Cache" & nl & "persist.sys.scrollingcache=3" & nl & nl, Forms.frm_Main.txt_buildprop.Text)
        Assert.IsTrue(Forms.frm_Main.Enabled)
    End Sub

    <Test>
    Public Sub SelectAllTicksOrUnticksEveryTweakAndResetUnticksThem()
        Dim list = tweaks.clb_BuildPropTweaks
        tweaks.cb_SelectAll.Checked = True
        Assert.AreEqual(list.Items.Count, list.CheckedItems.Count)
        tweaks.cb_SelectAll.Checked = False
        Assert.AreEqual(0, list.CheckedItems.Count)
        tweaks.cb_SelectAll.Checked = True
        tweaks.btn_reset.PerformClick()
        Assert.AreEqual(0, list.CheckedItems.Count)
    End Sub

    <Test>
    Public Sub CancelAppendsNothing()
        tweaks.clb_BuildPropTweaks.SetItemChecked(0, True)
        tweaks.btn_cancel.PerformClick()
        Assert.AreEqual("ro.product.model=Falcon X1", Forms.frm_Main.txt_buildprop.Text)
        Assert.IsTrue(Forms.frm_Main.Enabled)
    End Sub
End Class
