' Fills the device information form with data read from a connected Android device through adb.
' The Load handler queues DeviceOverview, the five feature-list loaders and six more loaders on
' the form's own thread. The refresh button queues the same set without the feature lists, so
' those lists keep what was loaded when the form opened. DeviceOverview hands getprop queries to
' CMDRL and then marks empty overview boxes as unavailable. Each feature loader runs adb.exe
' itself, reads its output line by line into one ListBox, drops blank lines and cuts a
' fixed-length prefix off the rest.
Partial Public Class frm_DeviceInfo
    Inherits Form

    ''' <summary>
    ''' The eighteen queries run one after another, each passing a property name and the current
    ''' Text of one overview TextBox to CMDRL. The placeholder loop below runs only after the last
    ''' call has returned.
    ''' </summary>
    Sub DeviceOverview()
        CMDRL("getprop ro.product.model", txt_ow_productmodel.Text)
        CMDRL("getprop ro.product.brand", txt_ow_productbrand.Text)
        CMDRL("getprop ro.product.name", txt_ow_productname.Text)
        CMDRL("getprop ro.build.version.release", txt_ow_androidversion.Text)
        CMDRL("getprop ro.build.version.sdk", txt_ow_sdk.Text)
        CMDRL("getprop ro.build.version.incremental", txt_ow_incremental.Text)
        CMDRL("getprop ro.board.platform", txt_ow_platform.Text)
        CMDRL("getprop ro.product.locale.language", txt_ow_localelang.Text)
        CMDRL("getprop ro.product.cpu.abi", txt_ow_cpu.Text)
        CMDRL("getprop ro.product.locale.region", txt_ow_localereg.Text)
        CMDRL("getprop ro.product.cpu.abilist32", txt_ow_cpu32.Text)
        CMDRL("getprop ro.build.date", txt_ow_buildate.Text)
        CMDRL("getprop ro.product.cpu.abilist64", txt_ow_cpu64.Text)
        CMDRL("getprop ro.build.version.security_patch", txt_ow_securitypatch.Text)
        CMDRL("getprop ro.build.id", txt_ow_buildid.Text)
        CMDRL("getprop ro.build.fingerprint", txt_ow_fingerprint.Text)
        CMDRL("getprop ro.custom.external.version", txt_ow_customextver.Text)
        CMDRL("getprop ro.custom.internal.version", txt_ow_custominver.Text)

        ' Any TextBox still empty after the queries gets a placeholder and is disabled. In VB,
        ' comparing a String to Nothing is also true for "", so empty output counts as missing.
        ' A box that has a value again, for example after Refresh, is enabled again.
        For Each txt As Control In Tab_Overview.Controls
            ' Only TextBoxes placed directly on Tab_Overview are checked. A TextBox nested inside
            ' a panel or group box within the tab is not reached by this loop.
            If TypeOf txt Is TextBox Then
                If txt.Text = Nothing Then
                    txt.Text = "Not Available"
                    txt.Enabled = False
                Else
                    txt.Enabled = True
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke from Load, so the form neither repaints nor
    ''' responds while adb runs and its output is read. BeginUpdate and the disabled state stop the
    ''' list from redrawing for every added item.
    ''' </summary>
    Private Sub hardwareFeatures()
        List_HardwareFeatures.BeginUpdate()
        List_HardwareFeatures.Enabled = False
        List_HardwareFeatures.Items.Clear()

        ' The pipe and grep are part of the adb arguments, so the filtering happens in the device
        ' shell. Only lines containing the word hardware come back.
        Dim ADBcommand As String = "shell pm list features | grep hardware"
        Dim i As Integer

        Dim process As New Process
        process.StartInfo.CreateNoWindow = True
        process.StartInfo.UseShellExecute = False
        process.StartInfo.FileName = "adb.exe"
        process.StartInfo.Arguments = ADBcommand
        process.StartInfo.RedirectStandardOutput = True
        process.StartInfo.RedirectStandardInput = True
        process.StartInfo.RedirectStandardError = True
        process.Start()
        ' The same command text is also written to adb's standard input, and that input is closed
        ' before any output is read.
        process.StandardInput.WriteLine(ADBcommand)
        process.StandardInput.Close()
        Dim reader As String = Nothing
        Dim counter As Integer = 0
        ' Reading stops at end of stream. Every line, including empty ones, becomes a list item
        ' here and is filtered afterwards.
        While process.StandardOutput.EndOfStream = False
            reader = process.StandardOutput.ReadLine()
            List_HardwareFeatures.Items.Add(reader)
            counter = counter + 1
        End While

        process.Close()
        process.Dispose()

        ' Walks the items by index and removes empty ones. After a removal, i is stepped back so
        ' the item that moved into slot i is checked too. For example, with items a, "", "", b: at
        ' i=1 the first empty item goes, i returns to 1, the second empty item now at 1 goes, and
        ' then b is checked.
        While List_HardwareFeatures.Items.Count - 1 >= i
            If String.IsNullOrEmpty(List_HardwareFeatures.Items(i)) Then
                ' Remove by value drops the first equal item. Every earlier empty item is already
                ' gone, so the match is the one at index i.
                List_HardwareFeatures.Items.Remove(List_HardwareFeatures.Items(i))
                i = i - 1
            End If
            i = i + 1
        End While

        Dim y As Integer = 0
        While y <= List_HardwareFeatures.Items.Count - 1
            ' Each remaining line loses its first 25 characters, so every line must be at least
            ' that long for Substring to succeed.
            List_HardwareFeatures.Items(y) = List_HardwareFeatures.Items(y).ToString.Substring(25)
            y = y + 1
        End While

        List_HardwareFeatures.Enabled = True
        List_HardwareFeatures.EndUpdate()
    End Sub
    ''' <summary>
    ''' Follows the same steps as hardwareFeatures, with the device-side grep matching software
    ''' instead.
    ''' </summary>
    Private Sub SoftwareFeatures()
        List_SoftwareFeatures.BeginUpdate()
        List_SoftwareFeatures.Enabled = False
        List_SoftwareFeatures.Items.Clear()

        Dim ADBcommand As String = "shell pm list features | grep software"
        Dim i As Integer

        Dim process As New Process
        process.StartInfo.CreateNoWindow = True
        process.StartInfo.UseShellExecute = False
        process.StartInfo.FileName = "adb.exe"
        process.StartInfo.Arguments = ADBcommand
        process.StartInfo.RedirectStandardOutput = True
        process.StartInfo.RedirectStandardInput = True
        process.StartInfo.RedirectStandardError = True
        process.Start()
        process.StandardInput.WriteLine(ADBcommand)
        process.StandardInput.Close()
        Dim reader As String = Nothing
        Dim counter As Integer = 0
        While process.StandardOutput.EndOfStream = False
            reader = process.StandardOutput.ReadLine()
            List_SoftwareFeatures.Items.Add(reader)
            counter = counter + 1
        End While

        process.Close()
        process.Dispose()

        While List_SoftwareFeatures.Items.Count - 1 >= i
            If String.IsNullOrEmpty(List_SoftwareFeatures.Items(i)) Then
                List_SoftwareFeatures.Items.Remove(List_SoftwareFeatures.Items(i))
                i = i - 1
            End If
            i = i + 1
        End While

        Dim y As Integer = 0
        While y <= List_SoftwareFeatures.Items.Count - 1
            ' Software lines are cut at the same 25-character offset as hardware lines.
            List_SoftwareFeatures.Items(y) = List_SoftwareFeatures.Items(y).ToString.Substring(25)
            y = y + 1
        End While

        List_SoftwareFeatures.Enabled = True
        List_SoftwareFeatures.EndUpdate()
    End Sub
    ''' <summary>
    ''' Follows the same steps as hardwareFeatures, with the device-side grep matching sdk.
    ''' </summary>
    Private Sub SDKFeatures()
        List_SDKFeatures.BeginUpdate()
        List_SDKFeatures.Enabled = False
        List_SDKFeatures.Items.Clear()

        Dim ADBcommand As String = "shell pm list features | grep sdk"
        Dim i As Integer

        Dim process As New Process
        process.StartInfo.CreateNoWindow = True
        process.StartInfo.UseShellExecute = False
        process.StartInfo.FileName = "adb.exe"
        process.StartInfo.Arguments = ADBcommand
        process.StartInfo.RedirectStandardOutput = True
        process.StartInfo.RedirectStandardInput = True
        process.StartInfo.RedirectStandardError = True
        process.Start()
        process.StandardInput.WriteLine(ADBcommand)
        process.StandardInput.Close()
        Dim reader As String = Nothing
        Dim counter As Integer = 0
        While process.StandardOutput.EndOfStream = False
            reader = process.StandardOutput.ReadLine()
            List_SDKFeatures.Items.Add(reader)
            counter = counter + 1
        End While

        process.Close()
        process.Dispose()

        While List_SDKFeatures.Items.Count - 1 >= i
            If String.IsNullOrEmpty(List_SDKFeatures.Items(i)) Then
                List_SDKFeatures.Items.Remove(List_SDKFeatures.Items(i))
                i = i - 1
            End If
            i = i + 1
        End While

        Dim y As Integer = 0
        While y <= List_SDKFeatures.Items.Count - 1
            ' SDK lines lose 33 characters instead of 25, so each must be at least 33 characters
            ' long.
            List_SDKFeatures.Items(y) = List_SDKFeatures.Items(y).ToString.Substring(33)
            y = y + 1
        End While

        List_SDKFeatures.Enabled = True
        List_SDKFeatures.EndUpdate()
    End Sub
    ''' <summary>
    ''' Follows the same steps as hardwareFeatures, with the device-side grep matching platform.
    ''' </summary>
    Private Sub PlatformFeatures()
        List_PlatformFeatures.BeginUpdate()
        List_PlatformFeatures.Enabled = False
        List_PlatformFeatures.Items.Clear()

        Dim ADBcommand As String = "shell pm list features | grep platform"
        Dim i As Integer

        Dim process As New Process
        process.StartInfo.CreateNoWindow = True
        process.StartInfo.UseShellExecute = False
        process.StartInfo.FileName = "adb.exe"
        process.StartInfo.Arguments = ADBcommand
        process.StartInfo.RedirectStandardOutput = True
        process.StartInfo.RedirectStandardInput = True
        process.StartInfo.RedirectStandardError = True
        process.Start()
        process.StandardInput.WriteLine(ADBcommand)
        process.StandardInput.Close()
        Dim reader As String = Nothing
        Dim counter As Integer = 0
        While process.StandardOutput.EndOfStream = False
            reader = process.StandardOutput.ReadLine()
            List_PlatformFeatures.Items.Add(reader)
            counter = counter + 1
        End While

        process.Close()
        process.Dispose()

        While List_PlatformFeatures.Items.Count - 1 >= i
            If String.IsNullOrEmpty(List_PlatformFeatures.Items(i)) Then
                List_PlatformFeatures.Items.Remove(List_PlatformFeatures.Items(i))
                i = i - 1
            End If
            i = i + 1
        End While

        Dim y As Integer = 0
        While y <= List_PlatformFeatures.Items.Count - 1
            ' Platform lines also lose 33 characters, the same cut as SDK lines.
            List_PlatformFeatures.Items(y) = List_PlatformFeatures.Items(y).ToString.Substring(33)
            y = y + 1
        End While

        List_PlatformFeatures.Enabled = True
        List_PlatformFeatures.EndUpdate()
    End Sub
    ''' <summary>
    ''' Follows the same steps as hardwareFeatures, with the device-side grep matching google.
    ''' </summary>
    Private Sub GoogleFeatures()
        List_GoogleFeatures.BeginUpdate()
        List_GoogleFeatures.Enabled = False
        List_GoogleFeatures.Items.Clear()

        Dim ADBcommand As String = "shell pm list features | grep google"
        Dim i As Integer

        Dim process As New Process
        process.StartInfo.CreateNoWindow = True
        process.StartInfo.UseShellExecute = False
        process.StartInfo.FileName = "adb.exe"
        process.StartInfo.Arguments = ADBcommand
        process.StartInfo.RedirectStandardOutput = True
        process.StartInfo.RedirectStandardInput = True
        process.StartInfo.RedirectStandardError = True
        process.Start()
        process.StandardInput.WriteLine(ADBcommand)
        process.StandardInput.Close()
        Dim reader As String = Nothing
        Dim counter As Integer = 0
        While process.StandardOutput.EndOfStream = False
            reader = process.StandardOutput.ReadLine()
            List_GoogleFeatures.Items.Add(reader)
            counter = counter + 1
        End While

        process.Close()
        process.Dispose()

        While List_GoogleFeatures.Items.Count - 1 >= i
            If String.IsNullOrEmpty(List_GoogleFeatures.Items(i)) Then
                List_GoogleFeatures.Items.Remove(List_GoogleFeatures.Items(i))
                i = i - 1
            End If
            i = i + 1
        End While

        Dim y As Integer = 0
        While y <= List_GoogleFeatures.Items.Count - 1
            ' Google lines lose 35 characters, the longest cut of the five loaders.
            List_GoogleFeatures.Items(y) = List_GoogleFeatures.Items(y).ToString.Substring(35)
            y = y + 1
        End While


        List_GoogleFeatures.Enabled = True
        List_GoogleFeatures.EndUpdate()
    End Sub

    ''' <summary>
    ''' Re-enables frm_Main on every close of this form, reaching it through its default form
    ''' instance, and then disposes this form.
    ''' </summary>
    Private Sub frm_DeviceInfo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        frm_Main.Enabled = True
        Me.Dispose()
        ' Tells the runtime not to run this form's finalizer, because Dispose has already run.
        GC.SuppressFinalize(Me)
    End Sub


    ''' <summary>
    ''' Each loader is queued on the form's own thread through BeginInvoke. They run one after
    ''' another once Load returns, and Load does not wait for any of them.
    ''' </summary>
    Private Sub frm_DeviceInfo_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Queue order is run order, so the overview tab is filled first and every later loader
        ' waits for the one before it to finish.
        Dim Task1 = New Action(AddressOf DeviceOverview)
        Me.BeginInvoke(Task1)

        Dim Task2 = New Action(AddressOf hardwareFeatures)
        Me.BeginInvoke(Task2)

        Dim Task3 = New Action(AddressOf SoftwareFeatures)
        Me.BeginInvoke(Task3)

        Dim Task4 = New Action(AddressOf SDKFeatures)
        Me.BeginInvoke(Task4)


        Dim Task5 = New Action(AddressOf PlatformFeatures)
        Me.BeginInvoke(Task5)

        Dim Task6 = New Action(AddressOf GoogleFeatures)
        Me.BeginInvoke(Task6)

        ' MemInfo and the loaders after it start only once all five feature lists above have been
        ' read.
        Dim Task7 = New Action(AddressOf MemInfo)
        Me.BeginInvoke(Task7)

        Dim Task8 = New Action(AddressOf BatteryInfo)
        Me.BeginInvoke(Task8)

        Dim Task9 = New Action(AddressOf PackagesList)
        Me.BeginInvoke(Task9)

        Dim Task10 = New Action(AddressOf PowerInfoManagerState)
        Me.BeginInvoke(Task10)

        Dim Task11 = New Action(AddressOf PowerInfoSettConf)
        Me.BeginInvoke(Task11)

        Dim Task12 = New Action(AddressOf AccInfo)
        Me.BeginInvoke(Task12)


    End Sub

    Private Sub cobo_packageactive_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cobo_packageactive.SelectedIndexChanged
        ' The device check compares the main form's status label with this exact string. When it
        ' matches, the combo box is disabled and no command is sent.
        If frm_Main.lbl_DevInfo.Text = "No Device Detected" Then
            cobo_packageactive.Enabled = False
        Else
            cobo_packageactive.Enabled = True
            Dim packageName As String = cobo_packageactive.SelectedItem.ToString
            ' A package name containing a shell metacharacter, quote, backslash or line break is
            ' ignored without any message, because the name is joined into a command string.
            If packageName.IndexOfAny((";&|<>`$()'""\" & vbCr & vbLf).ToCharArray()) >= 0 Then
                Exit Sub
            End If
            ' Passes the dumpsys command for the selected package together with the current text
            ' of txt_gfxdumpinfo to CMDRA.
            CMDRA("dumpsys gfxinfo " & packageName, txt_gfxdumpinfo.Text)
        End If
    End Sub

    Private Sub btn_refresh_Click(sender As Object, e As EventArgs) Handles btn_refresh.Click
        ' Uses the same status label check as the package combo box, but tells the user instead of
        ' disabling anything.
        If frm_Main.lbl_DevInfo.Text = "No Device Detected" Then
            MsgBox("Please connect your device", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Error")
        Else
            ' Uses the same queue order as Load, minus the feature loaders. Repeated clicks add
            ' further rounds that run after the ones already pending.
            Dim Task1 = New Action(AddressOf DeviceOverview)
            Me.BeginInvoke(Task1)

            Dim Task2 = New Action(AddressOf MemInfo)
            Me.BeginInvoke(Task2)

            Dim Task3 = New Action(AddressOf BatteryInfo)
            Me.BeginInvoke(Task3)

            Dim Task4 = New Action(AddressOf PackagesList)
            Me.BeginInvoke(Task4)

            Dim Task5 = New Action(AddressOf PowerInfoManagerState)
            Me.BeginInvoke(Task5)

            Dim Task6 = New Action(AddressOf PowerInfoSettConf)
            Me.BeginInvoke(Task6)

            Dim Task7 = New Action(AddressOf AccInfo)
            Me.BeginInvoke(Task7)
        End If


    End Sub


End Class
