' Dumps a chosen partition of a rooted Android device to the PC by running adb.exe. On load it
' disables the main form and queues a chain of steps: GetRoot checks su access, GetDir takes the
' first /dev/block/platform entry, GetPartitions lists that directory's by-name entries, and
' GetStorage lists /storage and enables the options. Browse picks a local path for the selected
' partition, and Dump runs StartDumping on a pool thread. StartDumping copies the partition with
' dd onto device storage, pulls the copy and then deletes it, logging adb output to the main form
' through GlobalCommand. Status-strip labels hold shared state: tssDir feeds the partition path,
' and tssTime prefixes every log line.
Imports System.IO

Public Class frm_ROMDumper
    ''' <summary>
    ''' Main form whose txt_Logs receives all log output through Invoke; Load disables it and
    ''' FormClosed enables it again.
    ''' </summary>
    Dim fm As frm_Main = frm_Main
    ''' <summary>
    ''' Runs one adb command and streams each stdout line to the main log, prefixed with the current
    ''' tssTime text. After stdout ends it reads all of stderr and appends it as one block, so error
    ''' text always follows the normal output.
    ''' </summary>
    Private Sub GlobalCommand(ByVal args As String)
        Dim line As String = Nothing
        Dim errorMessage As String = Nothing
        Dim lineCount As Integer = 0
        Dim adb As Process = New Process()
        adb.StartInfo.CreateNoWindow = True
        adb.StartInfo.UseShellExecute = False
        adb.StartInfo.FileName = "adb.exe"
        adb.StartInfo.Verb = "runas"
        adb.StartInfo.Arguments = args
        adb.StartInfo.RedirectStandardOutput = True
        adb.StartInfo.RedirectStandardInput = True
        adb.StartInfo.RedirectStandardError = True
        adb.Start()
        ' The arguments are also written to stdin, and stdin is then closed so adb sees end of
        ' input and cannot wait on it.
        adb.StandardInput.WriteLine(args)
        adb.StandardInput.Close()
        While Not adb.StandardOutput.EndOfStream
            line = adb.StandardOutput.ReadLine()
            fm.Invoke(Sub() fm.txt_Logs.AppendText(Me.tssTime.Text & line & Environment.NewLine))
            lineCount += 1
        End While
        errorMessage = adb.StandardError.ReadToEnd()
        fm.Invoke(Sub() fm.txt_Logs.AppendText(errorMessage & Environment.NewLine))
        Try
            adb.Close()
            adb.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Root probe: lists /dev/block through su and keeps only the first output line in the status
    ''' label. That label is then replaced with [YES] or [NO].
    ''' </summary>
    Private Sub GetRoot()
        Dim args As String = "shell su -c ls /dev/block"
        Dim adb As Process = New Process()
        Try
            adb.StartInfo.CreateNoWindow = True
            adb.StartInfo.UseShellExecute = False
            adb.StartInfo.FileName = "adb.exe"
            adb.StartInfo.Verb = "runas"
            adb.StartInfo.Arguments = args
            adb.StartInfo.RedirectStandardOutput = True
            adb.StartInfo.RedirectStandardInput = True
            adb.StartInfo.RedirectStandardError = True
            adb.Start()
            adb.StandardInput.WriteLine(args)
            adb.StandardInput.Close()
            ' Reads one line only, and the process is closed right after it in Finally.
            tssRootStatus.Text = adb.StandardOutput.ReadLine
        Finally
            adb.Close()
            adb.Dispose()
        End Try
        ' Only the first output line is tested. An empty one (the error went to stderr, or no
        ' device) or one with "denied" or "not found" counts as not rooted.
        If tssRootStatus.Text = "" OrElse (tssRootStatus.Text.Contains("denied") Or tssRootStatus.Text.Contains("not found")) Then
            tssRootStatus.Text = "[NO]"
            tssRootStatus.ForeColor = Color.Red
            Me.gbxDumperOptions.Enabled = False
            Me.cmdDump.Enabled = False
        Else
            tssRootStatus.Text = "[YES]"
            tssRootStatus.ForeColor = Color.Green
            Me.lbxPartition.Items.Add("Getting partition list...")
            ' Listing starts only on a rooted device; the chain goes GetDir, then GetPartitions,
            ' then GetStorage.
            GetDir()
        End If
    End Sub
    ''' <summary>
    ''' Stores the first line of /dev/block/platform in tssDir; when several entries exist, only the
    ''' first one is used for the partition path.
    ''' </summary>
    Private Sub GetDir()
        Dim args As String = "shell su -c ls /dev/block/platform"
        Dim adb As Process = New Process()
        Try
            adb.StartInfo.CreateNoWindow = True
            adb.StartInfo.UseShellExecute = False
            adb.StartInfo.FileName = "adb.exe"
            adb.StartInfo.Verb = "runas"
            adb.StartInfo.Arguments = args
            adb.StartInfo.RedirectStandardOutput = True
            adb.StartInfo.RedirectStandardInput = True
            adb.StartInfo.RedirectStandardError = True
            adb.Start()
            adb.StandardInput.WriteLine(args)
            adb.StandardInput.Close()
            tssDir.Text = adb.StandardOutput.ReadLine
        Finally
            adb.Close()
            adb.Dispose()
        End Try
        GetPartitions()
    End Sub
    ''' <summary>
    ''' Fills the partition list from "ls -l" of the by-name folder under the tssDir directory.
    ''' Clearing the list first also removes the "Getting partition list..." placeholder.
    ''' </summary>
    Private Sub GetPartitions()
        ' BeginUpdate pairs with the EndUpdate at the end, which runs after GetStorage whether or
        ' not this block threw.
        Me.lbxPartition.BeginUpdate()
        Me.lbxPartition.Items.Clear()
        Try
            Dim mCmd As String = "shell su -c ls -l /dev/block/platform/" & Me.tssDir.Text & "/by-name"
            Dim line As String = Nothing
            Dim errorMessage As String = Nothing
            Dim lineCount As Integer = 0
            Dim adb As Process = New Process()
            adb.StartInfo.CreateNoWindow = True
            adb.StartInfo.UseShellExecute = False
            adb.StartInfo.FileName = "adb.exe"
            adb.StartInfo.Arguments = mCmd
            adb.StartInfo.RedirectStandardOutput = True
            adb.StartInfo.RedirectStandardInput = True
            adb.StartInfo.RedirectStandardError = True
            adb.Start()
            adb.StandardInput.WriteLine(mCmd)
            adb.StandardInput.Close()
            While Not adb.StandardOutput.EndOfStream
                line = adb.StandardOutput.ReadLine()
                lbxPartition.Items.Add(line)
                lineCount += 1
            End While
            adb.Close()
            adb.Dispose()
            Dim D As Integer
            ' Drops empty lines in place. After a removal D is stepped back, so the item that
            ' moved into slot D is checked too; for "a","","","b", slot 1 is removed twice and "b"
            ' ends at index 1.
            While (lbxPartition.Items.Count - 1) >= D
                If String.IsNullOrEmpty(lbxPartition.Items(D)) Then
                    lbxPartition.Items.Remove(lbxPartition.Items(D))
                    D -= 1
                End If
                D += 1
            End While
            Dim A As Integer
            For A = 0 To lbxPartition.Items.Count() - 1
                ' Keeps the text from character 55 on. Later code uses split(0) as the file name
                ' and split(2) as the dd input, so an entry like "boot -> /dev/block/X" gives
                ' "boot" and "/dev/block/X". A line of 55 characters or fewer throws, and the
                ' Catch shows it in a message box.
                lbxPartition.Items(A) = lbxPartition.Items(A).ToString.Substring(55)
            Next
        Catch x As Exception
            MessageBox.Show(x.Message)
        End Try
        GetStorage()
        Me.lbxPartition.EndUpdate()
    End Sub
    ''' <summary>
    ''' Enables the options group, then adds each /storage entry to cbxStorage, dropping blank lines
    ''' the same way GetPartitions does.
    ''' </summary>
    Private Sub GetStorage()
        Me.gbxDumperOptions.Enabled = True
        Try
            Dim mCmd As String = "shell su -c ls /storage"
            Dim line As String = Nothing
            Dim errorMessage As String = Nothing
            Dim lineCount As Integer = 0
            Dim adb As Process = New Process()
            adb.StartInfo.CreateNoWindow = True
            adb.StartInfo.UseShellExecute = False
            adb.StartInfo.FileName = "adb.exe"
            adb.StartInfo.Arguments = mCmd
            adb.StartInfo.RedirectStandardOutput = True
            adb.StartInfo.RedirectStandardInput = True
            adb.StartInfo.RedirectStandardError = True
            adb.Start()
            adb.StandardInput.WriteLine(mCmd)
            adb.StandardInput.Close()
            While Not adb.StandardOutput.EndOfStream
                line = adb.StandardOutput.ReadLine()
                cbxStorage.Items.Add(line)
                lineCount += 1
            End While
            adb.Close()
            adb.Dispose()
            Dim D As Integer
            While (cbxStorage.Items.Count - 1) >= D
                If String.IsNullOrEmpty(cbxStorage.Items(D)) Then
                    cbxStorage.Items.Remove(cbxStorage.Items(D))
                    D -= 1
                End If
                D += 1
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Index 0 is the .img format, matching Case 0 in StartDumping and cmdBrowse_Click.
        Me.cbxConverted.SelectedIndex = 0
        ' Picks the second storage entry, or the only one, or none when /storage listed nothing.
        Me.cbxStorage.SelectedIndex = Math.Min(1, Me.cbxStorage.Items.Count - 1)
    End Sub
    ''' <summary>
    ''' Runs on a pool thread through BeginInvoke. It writes the main form's log and its own
    ''' controls on their thread through Invoke, and reads its controls directly, which relies on
    ''' CheckForIllegalCrossThreadCalls being False. The steps must stay in order: dd, then pull,
    ''' then rm.
    ''' </summary>
    Private Sub StartDumping()
        ' Any existing file at the save path is deleted before the pull writes a new one.
        If File.Exists(Me.txtPCPath.Text) Then File.Delete(txtPCPath.Text)
        Me.Invoke(Sub()
                      Me.cmdDump.Enabled = False
                      Me.gbxDumperOptions.Enabled = False
                      Me.lbxPartition.Enabled = False
                      Me.cmdDump.Text = "DUMPING (PLEASE WAIT)..."
                  End Sub)
        '
        '~~~ Part 1
        '
        Dim PartitionEntry As String = lbxPartition.SelectedItem.ToString
        ' Splits on single spaces: split(0) is the partition name and split(2) is the block device
        ' read by dd.
        Dim split = PartitionEntry.Split(" ")
        Dim Cmd As String = "shell su -c dd if="
        Dim delCmd As String = "shell su -c rm -f "
        Dim [of] As String = " of="
        ' Temporary copy location on the device, for example /storage/sdcard0/ when that storage
        ' entry is selected.
        Dim tempDir As String = "/storage/" & Me.cbxStorage.SelectedItem.ToString & "/"
        Dim Ext As String = Nothing
        Select Case cbxConverted.SelectedIndex
            Case 0 'IMG
                Ext = ".img"
            Case 1 'BIN
                Ext = ".bin"
            Case 2 'FLS
                Ext = ".fls"
            Case 3 'NO EXT
                ' With no extension, concatenating Nothing adds no text, so the temporary file is
                ' named only after the partition.
                Ext = Nothing
        End Select
        Me.fm.Invoke(Sub() Me.fm.txt_Logs.AppendText(tssTime.Text & "Converting selected partition into flashable file..." & Environment.NewLine))
        ' For entry "boot -> /dev/block/X", storage sdcard0 and format IMG, this runs "shell su -c
        ' dd if=/dev/block/X of=/storage/sdcard0/boot.img".
        GlobalCommand(Cmd & split(2) & [of] & tempDir & split(0) & Ext)
        '
        '~~~ Part 2
        '
        Me.fm.Invoke(Sub() Me.fm.txt_Logs.AppendText(tssTime.Text & "Dumping partition into PC..." & Environment.NewLine))
        ' Both paths are quoted so that spaces in the PC path stay within one argument.
        GlobalCommand("pull " & """" & tempDir & split(0) & Ext & """" & " " & """" & txtPCPath.Text & """")
        '
        '~~~ Part 3
        '
        Me.fm.Invoke(Sub() Me.fm.txt_Logs.AppendText(tssTime.Text & "Removing temp file..."))
        ' rm -f removes the device copy and reports no error if the file is already gone.
        GlobalCommand(delCmd & tempDir & split(0) & Ext)
        Me.fm.Invoke(Sub() Me.fm.txt_Logs.AppendText(tssTime.Text & "Dumping done..." & Environment.NewLine))
        Me.Invoke(Sub()
                      Me.cmdDump.Enabled = True
                      Me.gbxDumperOptions.Enabled = True
                      Me.lbxPartition.Enabled = True
                      Me.cmdDump.Text = "DUMP SELECTED PARTITION"
                  End Sub)
        ' Shown from the pool thread after the controls have been restored.
        MsgBox("Dumping " & split(0) & Ext & " done", MsgBoxStyle.Information, "ROM Dumper")
    End Sub
    ''' <summary>
    ''' Wrapper that Load queues as an Action through BeginInvoke.
    ''' </summary>
    Private Sub GetRootStatus()
        GetRoot()
    End Sub

    Private Sub lbxPartition_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbxPartition.SelectedIndexChanged
        ' Any selection clears the save path and disables Dump, so Browse must run again for the
        ' new partition.
        If Me.lbxPartition.SelectedIndex >= 0 Then
            Me.txtPCPath.Text = Nothing
            Me.cmdDump.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds a save dialog whose filter follows the chosen format and whose default name is the
    ''' partition name. Only on OK does it store the full path and enable Dump.
    ''' </summary>
    Private Sub cmdBrowse_Click(sender As Object, e As EventArgs) Handles cmdBrowse.Click
        Dim PartitionEntry As String = lbxPartition.SelectedItem.ToString
        Dim split = PartitionEntry.Split(" ")
        Dim sfdlg As New SaveFileDialog
        sfdlg.Title = "Save Dumped Partition"
        sfdlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Select Case cbxConverted.SelectedIndex
            Case 0
                sfdlg.Filter = "Image File (*.img)|*.img"
            Case 1
                sfdlg.Filter = "Binary File (*.bin)|*.bin"
            Case 2
                sfdlg.Filter = "FLS File (*.fls)|*.fls"
            Case 3
                sfdlg.Filter = "All files (*.*)|*.*"
        End Select
        sfdlg.RestoreDirectory = True
        sfdlg.FileName = split(0)
        If sfdlg.ShowDialog() = DialogResult.OK Then
            Dim FullFilename As String = System.IO.Path.GetFullPath(sfdlg.FileName)
            Me.txtPCPath.Text = FullFilename
            Me.cmdDump.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs StartDumping on a thread-pool thread, so the form stays responsive while adb runs; the
    ''' returned IAsyncResult is not kept.
    ''' </summary>
    Private Sub cmdDump_Click(sender As Object, e As EventArgs) Handles cmdDump.Click
        Dim f As New Action(AddressOf StartDumping)
        f.BeginInvoke(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Re-enables the main form that Load disabled.
    ''' </summary>
    Private Sub frm_ROMDumper_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        fm.Enabled = True
        GC.SuppressFinalize(Me)
    End Sub

    Private Sub frm_ROMDumper_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Lets StartDumping read controls directly from its pool thread.
        CheckForIllegalCrossThreadCalls = False
        ' Keeps the user on this form until it closes.
        fm.Enabled = False
        tssRootStatus.Text = ""
        tssDir.Text = ""
        Me.gbxDumperOptions.Enabled = False
        Me.cmdDump.Enabled = False
        Dim f As New Action(AddressOf GetRootStatus)
        ' Root check and listing are queued on the form's thread and run once Load returns.
        Me.BeginInvoke(f)
    End Sub

    ''' <summary>
    ''' Refreshes the "[time] " prefix that each log line copies from tssTime.
    ''' </summary>
    Private Sub tmrTime_Tick(sender As Object, e As EventArgs) Handles tmrTime.Tick
        Me.tssTime.Text = "[" & Date.Now.ToLongTimeString & "] "
    End Sub

End Class
