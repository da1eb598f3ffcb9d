''' <summary>
''' Collects build.prop tweak groups chosen in a checked list and appends them as text to the main
''' form's build.prop text box. The save routine reads the list by fixed item index. For each
''' checked item it writes a header line, that group's key=value lines and a blank line. It then
''' adds the whole block, after a newline, to the end of the existing text. The save, cancel and
''' close paths all set the main form's Enabled to True and dispose this form, and select-all and
''' reset only change check states, so nothing is written until save runs.
''' </summary>
Public Class frm_buildprop_tweaks
#Region "Save Tweaks"
    ''' <summary>
    ''' Builds the tweak text in a scratch buffer and appends it in one step at the end. Existing
    ''' lines in the main text box are never edited or deduplicated, so saving twice with the same
    ''' items checked adds the same keys twice. Each block is tied to a hard-coded index from 0 to
    ''' 27, so the list needs at least 28 items in the same order as these blocks. With fewer items,
    ''' GetItemCheckState throws ArgumentOutOfRangeException. With the items reordered, the wrong
    ''' lines are written.
    ''' </summary>
    Public Sub save()
        ' The With target is the main form's build.prop text box, which only the final append
        ' touches through .Text.
        With frm_Main.txt_buildprop
            Dim lb As CheckedListBox = Me.clb_BuildPropTweaks
            ' Each written line ends with the platform newline, so the appended block matches the
            ' line endings used for the separator in the final append.
            Dim line_sep As String = System.Environment.NewLine
            ' An unshown TextBox used only as a string buffer through AppendText. It is multiline
            ' without word wrap so the text keeps one property per line.
            Dim final_text As New TextBox
            final_text.Multiline = True
            final_text.WordWrap = False
            '!--------------------------!
            '!===========Tweaks=========!
            '!--------------------------!
            '!-Better Responsiveness and Speed-!
            If lb.GetItemCheckState(0) = CheckState.Checked Then
                ' Every block follows the same pattern: a "#" header line naming the group, its
                ' property lines, then an empty line to separate it from the next group. Only
                ' CheckState.Checked counts, so an item left Indeterminate writes nothing.
                final_text.AppendText("#Better Responsiveness and Speed" & line_sep)
                ' Values are fixed strings, so the user cannot change them here. Edits must be
                ' made in the main text box after saving.
                final_text.AppendText("windowsmgr.max_events_per_sec=90" & line_sep)
                final_text.AppendText("ro.max.fling_velocity=15000" & line_sep)
                final_text.AppendText("ro.min.fling_velocity=8000" & line_sep)
                final_text.AppendText("touch.pressure.scale=0.1" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Hardware Power Saving-!
            If lb.GetItemCheckState(1) = CheckState.Checked Then
                final_text.AppendText("#Hardware Power Saving" & line_sep)
                final_text.AppendText("ro.config.hw_power_saving=true" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-More RAM-!
            If lb.GetItemCheckState(2) = CheckState.Checked Then
                final_text.AppendText("#More RAM" & line_sep)
                final_text.AppendText("persist.sys.purgeable_assets=1" & line_sep)
                final_text.AppendText("persist.service.pcsync.enable=0" & line_sep)
                final_text.AppendText("persist.service.lgospd.enable=0" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-DHA Tunning-!
            If lb.GetItemCheckState(3) = CheckState.Checked Then
                final_text.AppendText("#DHA Tunning" & line_sep)
                final_text.AppendText("ro.config.dha_tunable=1" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Better Signal Reception-!
            If lb.GetItemCheckState(4) = CheckState.Checked Then
                final_text.AppendText("#Better Signal Reception" & line_sep)
                final_text.AppendText("persist.cust.tel.eons=1" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Sensor Sleep Control-!
            If lb.GetItemCheckState(5) = CheckState.Checked Then
                final_text.AppendText("#Sensor Sleep Control" & line_sep)
                final_text.AppendText("ro.ril.sensor.sleep.control=1" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Faster Bootanimation-!
            If lb.GetItemCheckState(6) = CheckState.Checked Then
                final_text.AppendText("#Faster Bootanimation" & line_sep)
                ' A checked item can hold a single line or many lines, and the header is written
                ' either way, so every group shows up as its own labelled section.
                final_text.AppendText("boot.fps=20" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Video Accel Enabled HW-!
            If lb.GetItemCheckState(7) = CheckState.Checked Then
                final_text.AppendText("#Video Accel Enabled HW" & line_sep)
                final_text.AppendText("debug.performance.tuning=1" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Smooth Video Stream and Media-!
            If lb.GetItemCheckState(8) = CheckState.Checked Then
                final_text.AppendText("#Smooth Video Stream and Media" & line_sep)
                final_text.AppendText("media.stagefright.enable-meta=true" & line_sep)
                final_text.AppendText("media.stagefright.enable-record=false" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Increase Camera Photo and Video Quality-!
            If lb.GetItemCheckState(9) = CheckState.Checked Then
                final_text.AppendText("#Increase Camera Photo and Video Quality" & line_sep)
                final_text.AppendText("ro.media.dec.aud.wma.enabled=1" & line_sep)
                final_text.AppendText("ro.media.dec.aud.wmv.enabled=1" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Increase JPG-!
            If lb.GetItemCheckState(10) = CheckState.Checked Then
                final_text.AppendText("#Increase JPG Quality" & line_sep)
                final_text.AppendText("ro.media.enc.jpeg.quality=100" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Better Image Quality-!
            If lb.GetItemCheckState(11) = CheckState.Checked Then
                final_text.AppendText("#Better Image Quality" & line_sep)
                final_text.AppendText("persist.sys.use_dithering=1" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Better Call Voice Quality-!
            If lb.GetItemCheckState(12) = CheckState.Checked Then
                final_text.AppendText("#Better Call Voice Quality" & line_sep)
                final_text.AppendText("ro.ril.enable.amr.wideband=1" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Enable Hardware 2D 3D Rendering-!
            If lb.GetItemCheckState(13) = CheckState.Checked Then
                final_text.AppendText("#Enable Hardware 2D 3D Rendering" & line_sep)
                final_text.AppendText("hw2d.force=1" & line_sep)
                final_text.AppendText("hw3d.force=1" & line_sep)
                final_text.AppendText("ro.product.gpu.driver=1" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Enable Quick Power On-!
            If lb.GetItemCheckState(14) = CheckState.Checked Then
                final_text.AppendText("#Enable Quick Power On" & line_sep)
                final_text.AppendText("ro.config.hw_quickpoweron=true" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Minimum Brightness-!
            If lb.GetItemCheckState(15) = CheckState.Checked Then
                final_text.AppendText("#Minimum Brightness" & line_sep)
                final_text.AppendText("ro.lcd_min_brightness=1" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Support IPV4 and IPV6-!
            If lb.GetItemCheckState(16) = CheckState.Checked Then
                final_text.AppendText("#Support IPV4 and IPV6" & line_sep)
                final_text.AppendText("persist.telephony.support.ipv4=1" & line_sep)
                final_text.AppendText("persist.telephony.support.ipv6=1" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Proximity Tweaks-!
            If lb.GetItemCheckState(17) = CheckState.Checked Then
                final_text.AppendText("#Proximity Tweaks" & line_sep)
                final_text.AppendText("mot.proximity.delay=25" & line_sep)
                final_text.AppendText("pm.sleep_mode=1" & line_sep)
                final_text.AppendText("ro.config.nocheckin=1" & line_sep)
                final_text.AppendText("ro.lge.proximity.delay=25" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Dialing Tweaks-'
            If lb.GetItemCheckState(18) = CheckState.Checked Then
                final_text.AppendText("#Dialing Tweaks" & line_sep)
                final_text.AppendText("ro.telephony.call_ring.delay=0" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-DNS Tweaks-!
            If lb.GetItemCheckState(19) = CheckState.Checked Then
                final_text.AppendText("#DNS Tweaks" & line_sep)
                ' The DNS group writes the same two addresses for six interface prefixes, as a
                ' dns1 and dns2 pair for each prefix, giving twelve lines in all.
                final_text.AppendText("net.dns1=8.8.8.8" & line_sep)
                final_text.AppendText("net.dns2=8.8.4.4" & line_sep)
                final_text.AppendText("net.rmnet0.dns1=8.8.8.8" & line_sep)
                final_text.AppendText("net.rmnet0.dns2=8.8.4.4" & line_sep)
                final_text.AppendText("net.gprs.dns1=8.8.8.8" & line_sep)
                final_text.AppendText("net.gprs.dns2=8.8.4.4" & line_sep)
                final_text.AppendText("net.ppp0.dns1=8.8.8.8" & line_sep)
                final_text.AppendText("net.ppp0.dns2=8.8.4.4" & line_sep)
                final_text.AppendText("net.wlan0.dns1=8.8.8.8" & line_sep)
                final_text.AppendText("net.wlan0.dns2=8.8.4.4" & line_sep)
                final_text.AppendText("net.eth0.dns1=8.8.8.8" & line_sep)
                final_text.AppendText("net.eth0.dns2=8.8.4.4" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Dalvik VM Tweaks-!
            If lb.GetItemCheckState(20) = CheckState.Checked Then
                ' The Dalvik group writes seven lines in a fixed order. Any of these keys that
                ' already exist higher in the text are left in place and appear again below.
                final_text.AppendText("#Dalvik VM Tweaks" & line_sep)
                final_text.AppendText("dalvik.vm.verify-bytecode=false" & line_sep)
                final_text.AppendText("dalvik.vm.execution-mode=int:fast" & line_sep)
                final_text.AppendText("dalvik.vm.checkjni=false" & line_sep)
                final_text.AppendText("dalvik.vm.dexopt-data-only=1" & line_sep)
                final_text.AppendText("dalvik.vm.lockprof.threshold=250" & line_sep)
                final_text.AppendText("dalvik.vm.dexopt-flags=m=y" & line_sep)
                final_text.AppendText("dalvik.vm.jmiopts=forcecopy" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Game Tweaks-!
            If lb.GetItemCheckState(21) = CheckState.Checked Then
                final_text.AppendText("#Game Tweaks" & line_sep)
                final_text.AppendText("persyst.sys.NV_FPSLIMIT=60" & line_sep)
                final_text.AppendText("persyst.sys.NV_POWERMODE=1" & line_sep)
                final_text.AppendText("persyst.sys.NV_PROFVER=15" & line_sep)
                final_text.AppendText("persyst.sys.NV_STEREOCTRL=0" & line_sep)
                final_text.AppendText("persyst.sys.NV_STEREOSEPCHG=0" & line_sep)
                final_text.AppendText("persyst.sys.NV_STEREOSEP=20" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Battery Save-!
            If lb.GetItemCheckState(22) = CheckState.Checked Then
                final_text.AppendText("#Battery Save" & line_sep)
                final_text.AppendText("ro.ril.disable.power.collapse=0" & line_sep)
                final_text.AppendText("ro.ril.power_collapse=1" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Bass Audio for LL-!
            If lb.GetItemCheckState(23) = CheckState.Checked Then
                final_text.AppendText("#Bass Audio for LL Tweaks" & line_sep)
                final_text.AppendText("tunnel.decode=false" & line_sep)
                final_text.AppendText("persyst.sys.media.use-awesome=1" & line_sep)
                final_text.AppendText("sys.keep_app_1=com.bel.android.dspmanager" & line_sep)
                final_text.AppendText("ro.audio.samplerate=48000" & line_sep)
                final_text.AppendText("ro.audio.pcm.samplerate=48000" & line_sep)
                final_text.AppendText("af.resample=52000" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Disable Logging-!
            If lb.GetItemCheckState(24) = CheckState.Checked Then
                final_text.AppendText("#Disable Logging" & line_sep)
                final_text.AppendText("debugtool.anrhistory=0" & line_sep)
                final_text.AppendText("profiler.debugmonitor=false" & line_sep)
                final_text.AppendText("profiler.launch=false" & line_sep)
                final_text.AppendText("profiler.hung.dumpdobugreport=false" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Disable Kernel Error Checking-!
            If lb.GetItemCheckState(25) = CheckState.Checked Then
                final_text.AppendText("#Disable Kernel Error Checking" & line_sep)
                final_text.AppendText("ro.kernel.android.checkjni=0" & line_sep)
                final_text.AppendText("ro.kernel.checkjni=0" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Disable Scrolling Cache-!
            If lb.GetItemCheckState(26) = CheckState.Checked Then
                final_text.AppendText("#Disable Scrolling Cache" & line_sep)
                final_text.AppendText("persist.sys.scrollingcache=3" & line_sep)
                final_text.AppendText(line_sep)
            End If
            '!-Disable Strict Mode-!
            If lb.GetItemCheckState(27) = CheckState.Checked Then
                final_text.AppendText("#Disable Strict Mode" & line_sep)
                final_text.AppendText("persyst.android.strictmode=0" & line_sep)
                final_text.AppendText(line_sep)
            End If
            ' Appends a newline and then the buffer to whatever the text box already holds. For
            ' example, with only item 1 checked, the text gains a newline, "#Hardware Power
            ' Saving", "ro.config.hw_power_saving=true" and an empty line. With nothing checked,
            ' the buffer is empty and only the leading newline is added.
            .Text += System.Environment.NewLine + final_text.Text
        End With
    End Sub

    ''' <summary>
    ''' Writes the tweaks, sets the main form's Enabled to True and disposes this form, then shows a
    ''' summary. The order matters: save must read the check states before Dispose releases the
    ''' list.
    ''' </summary>
    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        save()
        ' Sets the main form's Enabled back to True, so focus can return to it once this form is
        ' gone.
        frm_Main.Enabled = True
        ' Dispose closes the form, which can also raise FormClosed and run the same re-enable and
        ' dispose steps a second time.
        Me.Dispose()
        ' The count shown is the number of entries in CheckedItems, not the number of property
        ' lines written. For example, checking items 0 and 19 reports "2 Tweaks Added!" even
        ' though seventeen lines follow the separator newline.
        MessageBox.Show(clb_BuildPropTweaks.CheckedItems.Count.ToString & " Tweaks Added!" & vbNewLine & "Values added on last lines", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
#End Region

    ''' <summary>
    ''' Any way of closing the form, including the title bar button, ends up here. The main form's
    ''' Enabled is set back to True, so closing without saving still leaves the main form usable.
    ''' </summary>
    Private Sub frm_buildprop_tweaks_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        frm_Main.Enabled = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Cancel discards the check states without writing anything, sets the main form's Enabled to
    ''' True and disposes this form.
    ''' </summary>
    Private Sub btn_cancel_Click(sender As Object, e As EventArgs) Handles btn_cancel.Click
        frm_Main.Enabled = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the select-all box's state onto every item, so unchecking it also clears every item,
    ''' including items the user checked by hand. The loop runs over the current item count, so it
    ''' covers however many items the list holds.
    ''' </summary>
    Private Sub cb_SelectAll_CheckedChanged(sender As Object, e As EventArgs) Handles cb_SelectAll.CheckedChanged
        For i As Integer = 0 To clb_BuildPropTweaks.Items.Count - 1
            ' SetItemChecked with True marks an item Checked, and with False marks it Unchecked,
            ' which also clears any Indeterminate state.
            clb_BuildPropTweaks.SetItemChecked(i, cb_SelectAll.Checked)
        Next
    End Sub

    ''' <summary>
    ''' Reset unchecks every item but leaves the select-all box as it is. Because of this, that box
    ''' can stay ticked while the list is empty of checks, and ticking it again has no effect until
    ''' it is first cleared.
    ''' </summary>
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        For i As Integer = 0 To clb_BuildPropTweaks.Items.Count - 1
            ' Uses SetItemCheckState with Unchecked so that every item, whatever its state, ends
            ' up contributing nothing to save.
            clb_BuildPropTweaks.SetItemCheckState(i, CheckState.Unchecked)
        Next
        ' ClearSelected removes only the highlight selection. Check states were already cleared by
        ' the loop, and this call does not affect them.
        clb_BuildPropTweaks.ClearSelected()
    End Sub
End Class
