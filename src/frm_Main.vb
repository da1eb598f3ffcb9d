''' <summary>
''' Main window: on load it asks the device for its model through frm_DeviceInfo.CMDRA and shows it
''' on lbl_DevInfo, then opens the device-info, ROM dumper and build.prop tweak windows from its
''' buttons.
''' </summary>
Public Class frm_Main

    Private Sub frm_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim model As String = Nothing
        frm_DeviceInfo.CMDRA("getprop ro.product.model", model)
        ' CMDRA keeps only standard output, so with no device the trimmed text is empty; other
        ' windows then read this label text to tell whether a device is present.
        If model.Trim = "" Then
            lbl_DevInfo.Text = "No Device Detected"
        Else
            lbl_DevInfo.Text = model.Trim
        End If
        Dim fnt As Font = CustomFont.GetInstance(14.25!, FontStyle.Bold)
        If fnt IsNot Nothing Then lbl_DevInfo.Font = fnt
    End Sub

    Private Sub btn_DeviceInfo_Click(sender As Object, e As EventArgs) Handles btn_DeviceInfo.Click
        ' frm_DeviceInfo and frm_buildprop_tweaks enable this form again when they close.
        Me.Enabled = False
        frm_DeviceInfo.Show()
    End Sub

    Private Sub btn_ROMDumper_Click(sender As Object, e As EventArgs) Handles btn_ROMDumper.Click
        frm_ROMDumper.Show()
    End Sub

    Private Sub btn_BuildPropTweaks_Click(sender As Object, e As EventArgs) Handles btn_BuildPropTweaks.Click
        Me.Enabled = False
        frm_buildprop_tweaks.Show()
    End Sub
End Class
