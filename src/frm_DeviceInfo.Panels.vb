' Reads Android device state through adb and writes it into this form's controls. AccInfo and
' PackagesList start adb.exe directly, read its whole standard output and turn each output line
' into a row of the account grid or an item of the package combo box. MemInfo, BatteryInfo,
' PowerInfoManagerState and PowerInfoSettConf build one command per field and hand it to the
' shared CMDRL. CMDRL runs the command through cmd.exe, keeps the first line that comes back and
' cuts it down to the value, which lands in the TextBox passed to it. Output is read synchronously
' on the calling thread, and the methods share nothing but Quot and the form's controls, so they
' can be called in any order.
Imports System.IO
Partial Public Class frm_DeviceInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Dgv_Account with one row per account line. adb.exe is started directly here, so the
    ''' whole argument string goes to the phone's shell, and grep runs there to keep only lines
    ''' containing "name=". The grid is cleared first, so a second call lists each account once.
    ''' </summary>
    Public Sub AccInfo()
        Dim args As String = "shell dumpsys account | grep name="
        ' A TextBox that is never put on the form is used only to collect the output and split it
        ' into lines through its Lines property, which is why it is disposed in the Finally block.
        Dim get_info As New Process
        Dim Reader_Attach As New System.Windows.Forms.TextBox
        Try
            ' The grid is cleared before adb starts, so if Start throws (for example when adb.exe
            ' cannot be found) the grid is left empty rather than showing the previous list, and
            ' the exception goes on to the caller after Finally runs.
            Dgv_Account.Rows.Clear()
            Reader_Attach.WordWrap = False
            get_info.StartInfo.CreateNoWindow = True
            ' UseShellExecute has to be False for the three Redirect settings below to be allowed;
            ' with it True, Start throws instead of running the process.
            get_info.StartInfo.UseShellExecute = False
            get_info.StartInfo.FileName = "adb.exe"
            get_info.StartInfo.Arguments = args
            get_info.StartInfo.RedirectStandardOutput = True
            get_info.StartInfo.RedirectStandardInput = True
            get_info.StartInfo.RedirectStandardError = True
            get_info.Start()
            get_info.StandardInput.WriteLine(args)
            get_info.StandardInput.Close()
            Dim buffStr As String = Nothing
            Dim CountRaws As Integer = 0
            ' ReadToEnd drains the whole stream in one call, so the body normally runs once and
            ' EndOfStream is True afterwards; CountRaws counts these reads, not account lines.
            While get_info.StandardOutput.EndOfStream = False
                buffStr = get_info.StandardOutput.ReadToEnd()
                Reader_Attach.AppendText(buffStr)
                CountRaws += 1
            End While
            get_info.Close()
            get_info.Dispose()
            Dim Name, tbuffStr As String
            Dim FinalRow As String()
            ' Every line of the collected text becomes a grid row, including blank lines, which
            ' give rows with empty cells that the removal loop further down deletes.
            For Each tbuffStr In Reader_Attach.Lines
                ' Name and Type start with the same text, the line with the "Account {name=",
                ' "type=" and "}" markers and every space removed; only lines without a comma keep
                ' these values, so such a line shows the same text in both columns.
                Name = tbuffStr.Replace("Account {name=", "").Replace(" ", "").Replace("type=", "").Replace("}", "")
                Dim Type As String = tbuffStr.Replace("Account {name=", "").Replace(" ", "").Replace("type=", "").Replace("}", "")
                ' Splitting at the last comma takes the name from the text before it and the type
                ' from the text after it. For "  Account {name=abc, type=com.x}", Name is "Account
                ' {name=abc" trimmed and stripped to "abc", and Type is ", type=com.x}" with the
                ' comma, "type=" and "}" removed, giving " com.x" with the space that followed the
                ' comma.
                If tbuffStr.Contains(",") Then
                    Name = tbuffStr.Substring(0, tbuffStr.LastIndexOf(",")).Trim.Replace("Account {name=", "")
                    Type = tbuffStr.Substring(tbuffStr.LastIndexOf(",")).Trim.Replace("Account {name=", "").Replace(",", "").Replace("type=", "").Replace("}", "")
                End If
                FinalRow = {Name, Type}
                Dgv_Account.Rows.Add(FinalRow)
            Next
            Dim i As Integer
            ' Rows are removed from the bottom up so that RemoveAt does not shift rows that are
            ' still to be checked; the loop stops at index 1, so row 0 is kept even when its name
            ' cell is blank.
            For i = Dgv_Account.RowCount - 1 To 1 Step -1
                If Trim(Dgv_Account.Rows(i).Cells(0).Value.ToString) = "" Then Dgv_Account.Rows.RemoveAt(i)
            Next
        Finally
            ' Dispose runs only when the TextBox's window handle exists.
            If Reader_Attach.IsHandleCreated Then Reader_Attach.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Runs "adb.exe shell " plus args under cmd.exe /c and puts a cleaned value into result.
    ''' Because cmd.exe parses the whole command line, a "| findstr ..." inside args is a pipe on
    ''' the PC: adb returns the full device output and the local findstr filters it. When a caller
    ''' passes a TextBox's Text property, VB copies the final value of result back into that
    ''' property when the call returns.
    ''' </summary>
    Public Shared Sub CMDRL(ByVal args As String, ByRef result As String)
        Dim get_info As New Process
        get_info.StartInfo.CreateNoWindow = True
        get_info.StartInfo.UseShellExecute = False
        get_info.StartInfo.FileName = "cmd.exe"
        get_info.StartInfo.Arguments = "/c adb.exe shell " & args
        get_info.StartInfo.RedirectStandardOutput = True
        get_info.StartInfo.RedirectStandardInput = True
        get_info.StartInfo.RedirectStandardError = True
        get_info.Start()
        get_info.StandardInput.WriteLine(args)
        get_info.StandardInput.Close()
        ' Only the first output line is kept. findstr matches substrings, so a key that is part of
        ' a longer key yields whichever matching line comes first. With no match, ReadLine returns
        ' Nothing and result is left empty.
        result = If(get_info.StandardOutput.ReadLine, "")
        get_info.Close()
        get_info.Dispose()

        ' The ":" form is handled by dropping everything before the first colon, then the colon
        ' and every space. For "MemTotal:        3809000 kB" the text from the colon is ":
        ' 3809000 kB", removing the colon and the spaces leaves "3809000kB", and the "kB" step
        ' leaves "3809000".
        If result.Contains(":") Then
            Dim rr As String = result.Substring(result.IndexOf(":")).Trim.Replace(":", "").Replace(" ", "")
            ' The "kB" test looks at the original line, but the unit is removed from rr, after its
            ' spaces are already gone.
            If result.Contains("kB") Then
                rr = rr.Replace("kB", "")
            End If
            result = rr
        End If
        ' This check runs on the output of the ":" branch, so a line with both characters is cut
        ' at the colon first and then at "="; for a line such as "  mWakefulness=Awake" the text
        ' from "=" is "=Awake", which gives "Awake".
        If result.Contains("=") Then
            Dim rr As String = result.Substring(result.IndexOf("=")).Trim.Replace("=", "")
            ' When a note in parentheses follows the value, the line is cut before "(" and then
            ' from "=". For "  key=1234 (note)", the part before "(" is "  key=1234 ", the part
            ' from "=" is "=1234 ", and trimming and removing "=" gives "1234". This needs "=" to
            ' come before "("; otherwise the second Substring start lies beyond the shortened
            ' string and throws ArgumentOutOfRangeException.
            If result.Contains("(") Then rr = result.Substring(0, result.IndexOf("(")).Substring(result.IndexOf("=")).Trim.Replace("=", "")
            result = rr
        End If
    End Sub
    ''' <summary>
    ''' Fills cobo_packageactive with the installed package names from pm list packages; the combo
    ''' box is disabled while it is cleared and refilled and enabled again only after every item has
    ''' had its prefix removed.
    ''' </summary>
    Public Sub PackagesList()
        cobo_packageactive.Enabled = False
        cobo_packageactive.Items.Clear()
        Dim GetReceivedData As String
        Dim intReceivedDataCursor As Integer
        Dim i As Integer
        Dim str As String = "shell pm list packages"
        Dim get_info As New Process
        get_info.StartInfo.CreateNoWindow = True
        get_info.StartInfo.UseShellExecute = False
        get_info.StartInfo.FileName = "adb.exe"
        ' adb.exe is started directly, so the whole string is adb's own argument list and the
        ' device shell runs "pm list packages".
        get_info.StartInfo.Arguments = str
        get_info.StartInfo.RedirectStandardOutput = True
        get_info.StartInfo.RedirectStandardInput = True
        get_info.StartInfo.RedirectStandardError = True
        get_info.Start()
        get_info.StandardInput.WriteLine(str)
        get_info.StandardInput.Close()
        GetReceivedData = Nothing
        intReceivedDataCursor = 0
        ' Unlike AccInfo, output is read line by line, so each output line becomes exactly one
        ' combo item, blank lines included.
        While Not get_info.StandardOutput.EndOfStream
            GetReceivedData = get_info.StandardOutput.ReadLine()
            cobo_packageactive.Items.Add(GetReceivedData)
            intReceivedDataCursor = intReceivedDataCursor + 1
        End While
        get_info.Close()
        get_info.Dispose()
        i = 0
        ' A While loop is used because removing an item moves the later ones down by one: i is
        ' stepped back after a removal so that the item that moved into slot i is tested on the
        ' next pass instead of being skipped.
        While i <= cobo_packageactive.Items.Count - 1
            If String.IsNullOrEmpty(cobo_packageactive.Items(i)) Then
                cobo_packageactive.Items.Remove(cobo_packageactive.Items(i))
                i -= 1
            End If
            i += 1
        End While
        ' Substring(8) drops the first eight characters, the length of the "package:" prefix pm
        ' puts on each line, so "package:com.x" becomes "com.x". Empty items are gone by now, but
        ' any item shorter than eight characters would still make Substring throw
        ' ArgumentOutOfRangeException.
        For index As Integer = 0 To cobo_packageactive.Items.Count - 1
            cobo_packageactive.Items(index) = cobo_packageactive.Items(index).ToString.Substring(8)
        Next
        cobo_packageactive.Enabled = True
    End Sub
    ''' <summary>
    ''' Fills the memory boxes from /proc/meminfo with one adb run per field, each a cat of the file
    ''' filtered by findstr on one key, so the values come from separate reads taken one after
    ''' another rather than from one snapshot; the order of the calls only decides which box is
    ''' filled first.
    ''' </summary>
    Public Sub MemInfo()
        Dim memTotal As String = "cat /proc/meminfo | findstr " & Quot & "MemTotal" & Quot
        ' The parsed value is written into txt_memTotal.Text when CMDRL returns, for example
        ' "3809000" from a line "MemTotal:        3809000 kB".
        CMDRL(memTotal, txt_memTotal.Text)
        Dim memFree As String = "cat /proc/meminfo | findstr " & Quot & "MemFree" & Quot
        CMDRL(memFree, txt_memFree.Text)
        Dim Buffers As String = "cat /proc/meminfo | findstr " & Quot & "Buffers" & Quot
        CMDRL(Buffers, txt_Buffers.Text)
        Dim Cached As String = "cat /proc/meminfo | findstr " & Quot & "Cached" & Quot
        CMDRL(Cached, txt_Cached.Text)
        Dim SwapCached As String = "cat /proc/meminfo | findstr " & Quot & "SwapCached" & Quot
        CMDRL(SwapCached, txt_SwapCached.Text)
        Dim Active As String = "cat /proc/meminfo | findstr " & Quot & "Active" & Quot
        CMDRL(Active, txt_Active.Text)
        Dim Inactive As String = "cat /proc/meminfo | findstr " & Quot & "Inactive" & Quot
        CMDRL(Inactive, txt_Inactive.Text)
        ' The parentheses in keys such as Active(anon) do no harm in CMDRL's ":" branch, since
        ' everything before the colon is dropped: "Active(anon):     120 kB" gives "120".
        Dim Activean As String = "cat /proc/meminfo | findstr " & Quot & "Active(anon)" & Quot
        CMDRL(Activean, txt_Activean.Text)
        Dim inactivean As String = "cat /proc/meminfo | findstr " & Quot & "Inactive(anon)" & Quot
        CMDRL(inactivean, txt_inactivean.Text)
        Dim Activefile As String = "cat /proc/meminfo | findstr " & Quot & "Active(file)" & Quot
        CMDRL(Activefile, txt_Activefile.Text)
        Dim Inactivefile As String = "cat /proc/meminfo | findstr " & Quot & "Inactive(file)" & Quot
        CMDRL(Inactivefile, txt_Inactivefile.Text)
        Dim Unevictable As String = "cat /proc/meminfo | findstr " & Quot & "Unevictable" & Quot
        CMDRL(Unevictable, txt_Unevictable.Text)
        Dim Mlocked As String = "cat /proc/meminfo | findstr " & Quot & "Mlocked" & Quot
        CMDRL(Mlocked, txt_Mlocked.Text)
        Dim SwapTotal As String = "cat /proc/meminfo | findstr " & Quot & "SwapTotal" & Quot
        CMDRL(SwapTotal, txt_SwapTotal.Text)
        Dim SwapFree As String = "cat /proc/meminfo | findstr " & Quot & "SwapFree" & Quot
        CMDRL(SwapFree, txt_SwapFree.Text)
        Dim WritebackTmp As String = "cat /proc/meminfo | findstr " & Quot & "WritebackTmp" & Quot
        CMDRL(WritebackTmp, txt_WritebackTmp.Text)
        Dim Dirty As String = "cat /proc/meminfo | findstr " & Quot & "Dirty" & Quot
        CMDRL(Dirty, txt_Dirty.Text)
        Dim Writeback As String = "cat /proc/meminfo | findstr " & Quot & "Writeback" & Quot
        CMDRL(Writeback, txt_Writeback.Text)
        Dim AnonPages As String = "cat /proc/meminfo | findstr " & Quot & "AnonPages" & Quot
        CMDRL(AnonPages, txt_anonPages.Text)
        Dim Mapped As String = "cat /proc/meminfo | findstr " & Quot & "Mapped" & Quot
        CMDRL(Mapped, txt_Mapped.Text)
        Dim Shmem As String = "cat /proc/meminfo | findstr " & Quot & "Shmem" & Quot
        CMDRL(Shmem, txt_Shmem.Text)
        Dim Slab As String = "cat /proc/meminfo | findstr " & Quot & "Slab" & Quot
        CMDRL(Slab, txt_Slab.Text)
        Dim SReclaimable As String = "cat /proc/meminfo | findstr " & Quot & "SReclaimable" & Quot
        CMDRL(SReclaimable, txt_SReclaimable.Text)
        Dim SUnreclaim As String = "cat /proc/meminfo | findstr " & Quot & "SUnreclaim" & Quot
        CMDRL(SUnreclaim, txt_SUnreclaim.Text)
        Dim KernelStack As String = "cat /proc/meminfo | findstr " & Quot & "KernelStack" & Quot
        CMDRL(KernelStack, txt_KernelStack.Text)
        Dim PageTables As String = "cat /proc/meminfo | findstr " & Quot & "PageTables" & Quot
        CMDRL(PageTables, txt_PageTables.Text)
        Dim NFS_Unstable As String = "cat /proc/meminfo | findstr " & Quot & "NFS_Unstable" & Quot
        CMDRL(NFS_Unstable, txt_NFSUnstable.Text)
        Dim Bounce As String = "cat /proc/meminfo | findstr " & Quot & "Bounce" & Quot
        CMDRL(Bounce, txt_Bounce.Text)
        Dim CommitLimit As String = "cat /proc/meminfo | findstr " & Quot & "CommitLimit" & Quot
        CMDRL(CommitLimit, txt_CommitLimit.Text)
        Dim CommitAs As String = "cat /proc/meminfo | findstr " & Quot & "Committed_AS" & Quot
        CMDRL(CommitAs, txt_CommitAs.Text)
        Dim VmallocChunk As String = "cat /proc/meminfo | findstr " & Quot & "VmallocChunk" & Quot
        CMDRL(VmallocChunk, txt_VmallocChunk.Text)
        Dim VmallocTotal As String = "cat /proc/meminfo | findstr " & Quot & "VmallocTotal" & Quot
        CMDRL(VmallocTotal, txt_VmallocTotal.Text)
        Dim VmallocUsed As String = "cat /proc/meminfo | findstr " & Quot & "VmallocUsed" & Quot
        CMDRL(VmallocUsed, txt_VmallocUsed.Text)
    End Sub
    ''' <summary>
    ''' Fills the battery boxes from dumpsys battery with the same one-run-per-field pattern; a line
    ''' of the form "  level: 85" goes through CMDRL's ":" branch and gives "85".
    ''' </summary>
    Public Sub BatteryInfo()
        Dim ACPowered As String = "dumpsys battery | findstr " & Quot & "AC powered" & Quot
        CMDRL(ACPowered, txt_batt_ACPowered.Text)
        Dim USBPowered As String = "dumpsys battery | findstr " & Quot & "USB powered" & Quot
        CMDRL(USBPowered, txt_batt_USBPowered.Text)
        Dim Wirelesspowered As String = "dumpsys battery | findstr " & Quot & "Wireless powered" & Quot
        CMDRL(Wirelesspowered, txt_batt_Wirelesspowered.Text)
        Dim status As String = "dumpsys battery | findstr " & Quot & "status" & Quot
        CMDRL(status, txt_batt_status.Text)
        Dim health As String = "dumpsys battery | findstr " & Quot & "health" & Quot
        CMDRL(health, txt_batt_health.Text)
        Dim present As String = "dumpsys battery | findstr " & Quot & "present" & Quot
        CMDRL(present, txt_batt_present.Text)
        ' A value with no "kB" and no "=" passes through the ":" branch alone, so only the colon
        ' and spaces are removed; a value made of several words comes back with its words run
        ' together.
        Dim level As String = "dumpsys battery | findstr " & Quot & "level" & Quot
        CMDRL(level, txt_batt_level.Text)
        Dim battScale As String = "dumpsys battery | findstr " & Quot & "scale" & Quot
        CMDRL(battScale, txt_batt_scale.Text)
        Dim voltage As String = "dumpsys battery | findstr " & Quot & "voltage" & Quot
        CMDRL(voltage, txt_batt_voltage.Text)
        Dim temperature As String = "dumpsys battery | findstr " & Quot & "temperature" & Quot
        CMDRL(temperature, txt_batt_temperature.Text)
        Dim technology As String = "dumpsys battery | findstr " & Quot & "technology" & Quot
        CMDRL(technology, txt_batt_tech.Text)
    End Sub
    ''' <summary>
    ''' Fills the power-manager state boxes from dumpsys power, one adb run per field; lines of the
    ''' form "key=value" go through CMDRL's "=" branch, so each box gets the text after the first
    ''' "=".
    ''' </summary>
    Public Sub PowerInfoManagerState()
        Dim txt_pwr_dirty_str As String = "dumpsys power | findstr " & Quot & "mDirty" & Quot
        CMDRL(txt_pwr_dirty_str, txt_pwr_dirty.Text)
        Dim txt_pwr_mWakefulness_str As String = "dumpsys power | findstr " & Quot & "mWakefulness" & Quot
        CMDRL(txt_pwr_mWakefulness_str, txt_pwr_Wakefulness.Text)
        Dim txt_pwr_mInteractive_str As String = "dumpsys power | findstr " & Quot & "mInteractive" & Quot
        CMDRL(txt_pwr_mInteractive_str, txt_pwr_Interactive.Text)
        Dim txt_pwr_mIsPowered_str As String = "dumpsys power | findstr " & Quot & "mIsPowered" & Quot
        CMDRL(txt_pwr_mIsPowered_str, txt_pwr_IsPowered.Text)
        Dim txt_pwr_mPlugType_str As String = "dumpsys power | findstr " & Quot & "mPlugType" & Quot
        CMDRL(txt_pwr_mPlugType_str, txt_pwr_PlugType.Text)
        Dim txt_pwr_mDockState_str As String = "dumpsys power | findstr " & Quot & "mDockState" & Quot
        CMDRL(txt_pwr_mDockState_str, txt_pwr_DockState.Text)
        Dim txt_pwr_mStayOn_str As String = "dumpsys power | findstr " & Quot & "mStayOn" & Quot
        CMDRL(txt_pwr_mStayOn_str, txt_pwr_StayOn.Text)
        Dim txt_pwr_mProximityPositive_str As String = "dumpsys power | findstr " & Quot & "mProximityPositive" & Quot
        ' The mProximityPositive value is written into txt_pwr_ProximityCompleted; the key
        ' searched for and the box filled are set independently on each call, so they must be kept
        ' in step by hand when fields are added or renamed.
        CMDRL(txt_pwr_mProximityPositive_str, txt_pwr_ProximityCompleted.Text)
        Dim txt_pwr_mBootCompleted_str As String = "dumpsys power | findstr " & Quot & "mBootCompleted" & Quot
        CMDRL(txt_pwr_mBootCompleted_str, txt_pwr_BootCompleted.Text)
        Dim txt_pwr_mSystemReady_str As String = "dumpsys power | findstr " & Quot & "mSystemReady" & Quot
        CMDRL(txt_pwr_mSystemReady_str, txt_pwr_SystemReady.Text)
        Dim txt_pwr_mHalAutoSuspendModeEnabled_str As String = "dumpsys power | findstr " & Quot & "mHalAutoSuspendModeEnabled" & Quot
        CMDRL(txt_pwr_mHalAutoSuspendModeEnabled_str, txt_pwr_mHalAutoSuspendModeEnabled.Text)
        Dim txt_pwr_mHalInteractiveModeEnabled_str As String = "dumpsys power | findstr " & Quot & "mHalInteractiveModeEnabled" & Quot
        CMDRL(txt_pwr_mHalInteractiveModeEnabled_str, txt_pwr_mHalInteractiveModeEnabled.Text)
        Dim txt_pwr_mWakeLockSummary_str As String = "dumpsys power | findstr " & Quot & "mWakeLockSummary" & Quot
        CMDRL(txt_pwr_mWakeLockSummary_str, txt_pwr_mWakeLockSummary.Text)
        Dim txt_pwr_mUserActivitySummary_str As String = "dumpsys power | findstr " & Quot & "mUserActivitySummary" & Quot
        CMDRL(txt_pwr_mUserActivitySummary_str, txt_pwr_mUserActivitySummary.Text)
        Dim txt_pwr_mRequestWaitForNegativeProximity_str As String = "dumpsys power | findstr " & Quot & "mRequestWaitForNegativeProximity" & Quot
        CMDRL(txt_pwr_mRequestWaitForNegativeProximity_str, txt_pwr_mRequestWaitForNegativeProximity.Text)
        Dim txt_pwr_mSandmanScheduled_str As String = "dumpsys power | findstr " & Quot & "mSandmanScheduled" & Quot
        CMDRL(txt_pwr_mSandmanScheduled_str, txt_pwr_mSandmanScheduled.Text)
        Dim txt_pwr_mSandmanSummoned_str As String = "dumpsys power | findstr " & Quot & "mSandmanSummoned" & Quot
        CMDRL(txt_pwr_mSandmanSummoned_str, txt_pwr_mSandmanSummoned.Text)
        Dim txt_pwr_mLowPowerModeEnabled_str As String = "dumpsys power | findstr " & Quot & "mLowPowerModeEnabled" & Quot
        CMDRL(txt_pwr_mLowPowerModeEnabled_str, txt_pwr_mLowPowerModeEnabled.Text)
        Dim txt_pwr_mBatteryLevelLow_str As String = "dumpsys power | findstr " & Quot & "mBatteryLevelLow" & Quot
        CMDRL(txt_pwr_mBatteryLevelLow_str, txt_pwr_mBatteryLevelLow.Text)
        ' If a time value is followed by a note in parentheses, CMDRL's "(" step cuts it off, so
        ' the box holds only the text between "=" and "(".
        Dim txt_pwr_mLastWakeTime_str As String = "dumpsys power | findstr " & Quot & "mLastWakeTime" & Quot
        CMDRL(txt_pwr_mLastWakeTime_str, txt_pwr_mLastWakeTime.Text)
        Dim txt_pwr_mLastSleepTime_str As String = "dumpsys power | findstr " & Quot & "mLastSleepTime" & Quot
        CMDRL(txt_pwr_mLastSleepTime_str, txt_pwr_mLastSleepTime.Text)
        Dim txt_pwr_mLastUserActivityTime_str As String = "dumpsys power | findstr " & Quot & "mLastUserActivityTime" & Quot
        CMDRL(txt_pwr_mLastUserActivityTime_str, txt_pwr_mLastUserActivityTime.Text)
        Dim txt_pwr_mLastUserActivityTimeNoChangeLights_str As String = "dumpsys power | findstr " & Quot & "mLastUserActivityTimeNoChangeLights" & Quot
        CMDRL(txt_pwr_mLastUserActivityTimeNoChangeLights_str, txt_pwr_mLastUserActivityTimeNoChangeLights.Text)
        Dim txt_pwr_mLastInteractivePowerHintTime_str As String = "dumpsys power | findstr " & Quot & "mLastInteractivePowerHintTime" & Quot
        CMDRL(txt_pwr_mLastInteractivePowerHintTime_str, txt_pwr_mLastInteractivePowerHintTime.Text)
        Dim txt_pwr_mDisplayReady_str As String = "dumpsys power | findstr " & Quot & "mDisplayReady" & Quot
        CMDRL(txt_pwr_mDisplayReady_str, txt_pwr_mDisplayReady.Text)
        Dim txt_pwr_mHoldingWakeLockSuspendBlocker_str As String = "dumpsys power | findstr " & Quot & "mHoldingWakeLockSuspendBlocker" & Quot
        CMDRL(txt_pwr_mHoldingWakeLockSuspendBlocker_str, txt_pwr_mHoldingWakeLockSuspendBlocker.Text)
        Dim txt_pwr_mHoldingDisplaySuspendBlocker_str As String = "dumpsys power | findstr " & Quot & "mHoldingDisplaySuspendBlocker" & Quot
        CMDRL(txt_pwr_mHoldingDisplaySuspendBlocker_str, txt_pwr_mHoldingDisplaySuspendBlocker.Text)
    End Sub
    ''' <summary>
    ''' Fills the power configuration and settings boxes from the same dumpsys power output; each
    ''' call starts its own adb and reads the whole dump again, so the time taken grows with the
    ''' number of fields listed here.
    ''' </summary>
    Public Sub PowerInfoSettConf()
        Dim txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig_str As String = "dumpsys power | findstr " & Quot & "mDecoupleHalAutoSuspendModeFromDisplayConfig" & Quot
        CMDRL(txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig_str, txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig.Text)
        Dim txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig_str As String = "dumpsys power | findstr " & Quot & "mDecoupleHalInteractiveModeFromDisplayConfig" & Quot
        CMDRL(txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig_str, txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig.Text)
        Dim txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig_str As String = "dumpsys power | findstr " & Quot & "mWakeUpWhenPluggedOrUnpluggedConfig" & Quot
        CMDRL(txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig_str, txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig.Text)
        Dim txt_pwr_mSuspendWhenScreenOffDueToProximityConfig_str As String = "dumpsys power | findstr " & Quot & "mSuspendWhenScreenOffDueToProximityConfig" & Quot
        CMDRL(txt_pwr_mSuspendWhenScreenOffDueToProximityConfig_str, txt_pwr_mSuspendWhenScreenOffDueToProximityConfig.Text)
        Dim txt_pwr_mDreamsSupportedConfig_str As String = "dumpsys power | findstr " & Quot & "mDreamsSupportedConfig" & Quot
        CMDRL(txt_pwr_mDreamsSupportedConfig_str, txt_pwr_mDreamsSupportedConfig.Text)
        Dim txt_pwr_mDreamsEnabledByDefaultConfig_str As String = "dumpsys power | findstr " & Quot & "mDreamsEnabledByDefaultConfig" & Quot
        CMDRL(txt_pwr_mDreamsEnabledByDefaultConfig_str, txt_pwr_mDreamsEnabledByDefaultConfig.Text)
        Dim txt_pwr_mDreamsActivatedOnSleepByDefaultConfig_str As String = "dumpsys power | findstr " & Quot & "mDreamsActivatedOnSleepByDefaultConfig" & Quot
        CMDRL(txt_pwr_mDreamsActivatedOnSleepByDefaultConfig_str, txt_pwr_mDreamsActivatedOnSleepByDefaultConfig.Text)
        Dim txt_pwr_mDreamsActivatedOnDockByDefaultConfig_str As String = "dumpsys power | findstr " & Quot & "mDreamsActivatedOnDockByDefaultConfig" & Quot
        CMDRL(txt_pwr_mDreamsActivatedOnDockByDefaultConfig_str, txt_pwr_mDreamsActivatedOnDockByDefaultConfig.Text)
        Dim txt_pwr_mDreamsEnabledOnBatteryConfig_str As String = "dumpsys power | findstr " & Quot & "mDreamsEnabledOnBatteryConfig" & Quot
        CMDRL(txt_pwr_mDreamsEnabledOnBatteryConfig_str, txt_pwr_mDreamsEnabledOnBatteryConfig.Text)
        Dim txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig_str As String = "dumpsys power | findstr " & Quot & "mDreamsBatteryLevelMinimumWhenPoweredConfig" & Quot
        CMDRL(txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig_str, txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig.Text)
        Dim txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig_str As String = "dumpsys power | findstr " & Quot & "mDreamsBatteryLevelMinimumWhenNotPoweredConfig" & Quot
        CMDRL(txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig_str, txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig.Text)
        Dim txt_pwr_mDreamsBatteryLevelDrainCutoffConfig_str As String = "dumpsys power | findstr " & Quot & "mDreamsBatteryLevelDrainCutoffConfig" & Quot
        CMDRL(txt_pwr_mDreamsBatteryLevelDrainCutoffConfig_str, txt_pwr_mDreamsBatteryLevelDrainCutoffConfig.Text)
        Dim txt_pwr_mDreamsEnabledSetting_str As String = "dumpsys power | findstr " & Quot & "mDreamsEnabledSetting" & Quot
        CMDRL(txt_pwr_mDreamsEnabledSetting_str, txt_pwr_mDreamsEnabledSetting.Text)
        Dim txt_pwr_mDreamsActivateOnSleepSetting_str As String = "dumpsys power | findstr " & Quot & "mDreamsActivateOnSleepSetting" & Quot
        CMDRL(txt_pwr_mDreamsActivateOnSleepSetting_str, txt_pwr_mDreamsActivateOnSleepSetting.Text)
        Dim txt_pwr_mDreamsActivateOnDockSetting_str As String = "dumpsys power | findstr " & Quot & "mDreamsActivateOnDockSetting" & Quot
        CMDRL(txt_pwr_mDreamsActivateOnDockSetting_str, txt_pwr_mDreamsActivateOnDockSetting.Text)
        Dim txt_pwr_mDozeAfterScreenOffConfig_str As String = "dumpsys power | findstr " & Quot & "mDozeAfterScreenOffConfig" & Quot
        CMDRL(txt_pwr_mDozeAfterScreenOffConfig_str, txt_pwr_mDozeAfterScreenOffConfig.Text)
        Dim txt_pwr_mLowPowerModeSetting_str As String = "dumpsys power | findstr " & Quot & "mLowPowerModeSetting" & Quot
        CMDRL(txt_pwr_mLowPowerModeSetting_str, txt_pwr_mLowPowerModeSetting.Text)
        Dim txt_pwr_mAutoLowPowerModeConfigured_str As String = "dumpsys power | findstr " & Quot & "mAutoLowPowerModeConfigured" & Quot
        CMDRL(txt_pwr_mAutoLowPowerModeConfigured_str, txt_pwr_mAutoLowPowerModeConfigured.Text)
        Dim txt_pwr_mAutoLowPowerModeSnoozing_str As String = "dumpsys power | findstr " & Quot & "mAutoLowPowerModeSnoozing" & Quot
        CMDRL(txt_pwr_mAutoLowPowerModeSnoozing_str, txt_pwr_mAutoLowPowerModeSnoozing.Text)
        Dim txt_pwr_mMinimumScreenOffTimeoutConfig_str As String = "dumpsys power | findstr " & Quot & "mMinimumScreenOffTimeoutConfig" & Quot
        CMDRL(txt_pwr_mMinimumScreenOffTimeoutConfig_str, txt_pwr_mMinimumScreenOffTimeoutConfig.Text)
        Dim txt_pwr_mMaximumScreenDimDurationConfig_str As String = "dumpsys power | findstr " & Quot & "mMaximumScreenDimDurationConfig" & Quot
        ' The mMaximumScreenDimDurationConfig value goes into txt_mMaximumScreenDimDurationConfig,
        ' a box whose name has no "pwr" part, unlike most boxes in this method.
        CMDRL(txt_pwr_mMaximumScreenDimDurationConfig_str, txt_mMaximumScreenDimDurationConfig.Text)
        Dim txt_pwr_mMaximumScreenDimRatioConfig_str As String = "dumpsys power | findstr " & Quot & "mMaximumScreenDimRatioConfig" & Quot
        CMDRL(txt_pwr_mMaximumScreenDimRatioConfig_str, txt_pwr_mMaximumScreenDimRatioConfig.Text)
        Dim txt_pwr_mScreenOffTimeoutSetting_str As String = "dumpsys power | findstr " & Quot & "mScreenOffTimeoutSetting" & Quot
        CMDRL(txt_pwr_mScreenOffTimeoutSetting_str, txt_pwr_mScreenOffTimeoutSetting.Text)
        Dim txt_pwr_mSleepTimeoutSetting_str As String = "dumpsys power | findstr " & Quot & "mSleepTimeoutSetting" & Quot
        CMDRL(txt_pwr_mSleepTimeoutSetting_str, txt_pwr_mSleepTimeoutSetting.Text)
        Dim txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin_str As String = "dumpsys power | findstr " & Quot & "mMaximumScreenOffTimeoutFromDeviceAdmin" & Quot
        CMDRL(txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin_str, txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin.Text)
        Dim txt_pwr_mStayOnWhilePluggedInSetting_str As String = "dumpsys power | findstr " & Quot & "mStayOnWhilePluggedInSetting" & Quot
        CMDRL(txt_pwr_mStayOnWhilePluggedInSetting_str, txt_pwr_mStayOnWhilePluggedInSetting.Text)
        Dim txt_pwr_mScreenBrightnessSetting_str As String = "dumpsys power | findstr " & Quot & "mScreenBrightnessSetting" & Quot
        CMDRL(txt_pwr_mScreenBrightnessSetting_str, txt_pwr_mScreenBrightnessSetting.Text)
        Dim txt_pwr_mScreenAutoBrightnessAdjustmentSetting_str As String = "dumpsys power | findstr " & Quot & "mScreenAutoBrightnessAdjustmentSetting" & Quot
        CMDRL(txt_pwr_mScreenAutoBrightnessAdjustmentSetting_str, txt_pwr_mScreenAutoBrightnessAdjustmentSetting.Text)
        Dim txt_pwr_mScreenBrightnessModeSetting_str As String = "dumpsys power | findstr " & Quot & "mScreenBrightnessModeSetting" & Quot
        CMDRL(txt_pwr_mScreenBrightnessModeSetting_str, txt_pwr_mScreenBrightnessModeSetting.Text)
        Dim txt_pwr_mScreenBrightnessOverrideFromWindowManager_str As String = "dumpsys power | findstr " & Quot & "mScreenBrightnessOverrideFromWindowManager" & Quot
        CMDRL(txt_pwr_mScreenBrightnessOverrideFromWindowManager_str, txt_pwr_mScreenBrightnessOverrideFromWindowManager.Text)
        Dim txt_pwr_mUserActivityTimeoutOverrideFromWindowManager_str As String = "dumpsys power | findstr " & Quot & "mUserActivityTimeoutOverrideFromWindowManager" & Quot
        CMDRL(txt_pwr_mUserActivityTimeoutOverrideFromWindowManager_str, txt_pwr_mUserActivityTimeoutOverrideFromWindowManager.Text)
        Dim txt_pwr_mTemporaryScreenBrightnessSettingOverride_str As String = "dumpsys power | findstr " & Quot & "mTemporaryScreenBrightnessSettingOverride" & Quot
        CMDRL(txt_pwr_mTemporaryScreenBrightnessSettingOverride_str, txt_pwr_mTemporaryScreenBrightnessSettingOverride.Text)
        Dim txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride_str As String = "dumpsys power | findstr " & Quot & "mTemporaryScreenAutoBrightnessAdjustmentSettingOverride" & Quot
        CMDRL(txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride_str, txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride.Text)
        Dim txt_pwr_mDozeScreenStateOverrideFromDreamManager_str As String = "dumpsys power | findstr " & Quot & "mDozeScreenStateOverrideFromDreamManager" & Quot
        CMDRL(txt_pwr_mDozeScreenStateOverrideFromDreamManager_str, txt_pwr_mDozeScreenStateOverrideFromDreamManager.Text)
        Dim txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager_str As String = "dumpsys power | findstr " & Quot & "mDozeScreenBrightnessOverrideFromDreamManager" & Quot
        CMDRL(txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager_str, txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager.Text)
        Dim txt_pwr_mScreenBrightnessSettingMinimum_str As String = "dumpsys power | findstr " & Quot & "mScreenBrightnessSettingMinimum" & Quot
        CMDRL(txt_pwr_mScreenBrightnessSettingMinimum_str, txt_pwr_mScreenBrightnessSettingMinimum.Text)
        Dim txt_pwr_mScreenBrightnessSettingMaximum_str As String = "dumpsys power | findstr " & Quot & "mScreenBrightnessSettingMaximum" & Quot
        ' The mScreenBrightnessSettingMaximum value likewise goes into
        ' txt_mScreenBrightnessSettingMaximum, without the "pwr" part in the box name.
        CMDRL(txt_pwr_mScreenBrightnessSettingMaximum_str, txt_mScreenBrightnessSettingMaximum.Text)
        Dim txt_pwr_mScreenBrightnessSettingDefault_str As String = "dumpsys power | findstr " & Quot & "mScreenBrightnessSettingDefault" & Quot
        CMDRL(txt_pwr_mScreenBrightnessSettingDefault_str, txt_pwr_mScreenBrightnessSettingDefault.Text)
    End Sub
End Class
