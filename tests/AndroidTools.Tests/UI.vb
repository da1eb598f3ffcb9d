Imports System.Threading

''' <summary>
''' Drives the program's windows as a person would: waits for them, and closes the modal message
''' boxes that the program shows.
''' </summary>
Module UI
    Public ReadOnly Property Forms As Android_Tools.My.MyProject.MyForms
        Get
            Return Android_Tools.My.MyProject.Forms
        End Get
    End Property

    Public Function MainForm() As frm_Main
        Forms.frm_Main.Show()
        Application.DoEvents()
        Return Forms.frm_Main
    End Function

    ''' <summary>Pumps messages while it waits, as the program's message loop does.</summary>
    Public Function WaitFor(done As Func(Of Boolean), Optional seconds As Integer = 60) As Boolean
        Dim until As Date = Date.Now.AddSeconds(seconds)
        While Date.Now < until
            If done() Then Return True
            Thread.Sleep(20)
            Application.DoEvents()
        End While
        Return False
    End Function

    ''' <summary>Runs act, then closes the first message box shown and returns its text.</summary>
    Public Function CloseMessageBox(act As Action) As String
        Dim text As String = Nothing
        Dim watcher As New Thread(
            Sub()
                Dim until As Date = Date.Now.AddSeconds(60)
                While Date.Now < until
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        If f.GetType().Name.Contains("MessageBox") Then
                            text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)
                            f.BeginInvoke(New Action(AddressOf f.Close))
                            Exit Sub
                        End If
                    Next
                    Thread.Sleep(20)
                End While
            End Sub)
        watcher.IsBackground = True
        watcher.Start()
        act()
        WaitFor(Function() Not watcher.IsAlive)
        Return text
    End Function

    ''' <summary>A copy of the stand-in phone, less one file, for ADB_DEVICE.</summary>
    Public Function CopyDevice(Optional without As String = Nothing) As String
        Dim root As New IO.DirectoryInfo(TestContext.CurrentContext.TestDirectory)
        While Not IO.Directory.Exists(IO.Path.Combine(root.FullName, "stubs"))
            root = root.Parent
        End While
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Process.Start("cp", "-a """ & IO.Path.Combine(root.FullName, "stubs", "device") & """ " & dir).WaitForExit()
        If without IsNot Nothing Then IO.File.Delete(dir & without)
        Return dir
    End Function
End Module
