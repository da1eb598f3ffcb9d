<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_DevInfo = New System.Windows.Forms.Label()
        Me.btn_DeviceInfo = New System.Windows.Forms.Button()
        Me.btn_ROMDumper = New System.Windows.Forms.Button()
        Me.btn_BuildPropTweaks = New System.Windows.Forms.Button()
        Me.txt_buildprop = New System.Windows.Forms.TextBox()
        Me.txt_Logs = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lbl_DevInfo
        '
        Me.lbl_DevInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_DevInfo.Location = New System.Drawing.Point(12, 9)
        Me.lbl_DevInfo.Name = "lbl_DevInfo"
        Me.lbl_DevInfo.Size = New System.Drawing.Size(560, 30)
        Me.lbl_DevInfo.TabIndex = 0
        Me.lbl_DevInfo.Text = "No Device Detected"
        Me.lbl_DevInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_DeviceInfo
        '
        Me.btn_DeviceInfo.Location = New System.Drawing.Point(12, 42)
        Me.btn_DeviceInfo.Name = "btn_DeviceInfo"
        Me.btn_DeviceInfo.Size = New System.Drawing.Size(180, 31)
        Me.btn_DeviceInfo.TabIndex = 1
        Me.btn_DeviceInfo.Text = "Device Info"
        Me.btn_DeviceInfo.UseVisualStyleBackColor = True
        '
        'btn_ROMDumper
        '
        Me.btn_ROMDumper.Location = New System.Drawing.Point(202, 42)
        Me.btn_ROMDumper.Name = "btn_ROMDumper"
        Me.btn_ROMDumper.Size = New System.Drawing.Size(180, 31)
        Me.btn_ROMDumper.TabIndex = 2
        Me.btn_ROMDumper.Text = "ROM Dumper"
        Me.btn_ROMDumper.UseVisualStyleBackColor = True
        '
        'btn_BuildPropTweaks
        '
        Me.btn_BuildPropTweaks.Location = New System.Drawing.Point(392, 42)
        Me.btn_BuildPropTweaks.Name = "btn_BuildPropTweaks"
        Me.btn_BuildPropTweaks.Size = New System.Drawing.Size(180, 31)
        Me.btn_BuildPropTweaks.TabIndex = 3
        Me.btn_BuildPropTweaks.Text = "Build Prop Tweaks"
        Me.btn_BuildPropTweaks.UseVisualStyleBackColor = True
        '
        'txt_buildprop
        '
        Me.txt_buildprop.Location = New System.Drawing.Point(12, 79)
        Me.txt_buildprop.Multiline = True
        Me.txt_buildprop.Name = "txt_buildprop"
        Me.txt_buildprop.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_buildprop.Size = New System.Drawing.Size(560, 250)
        Me.txt_buildprop.TabIndex = 4
        Me.txt_buildprop.WordWrap = False
        '
        'txt_Logs
        '
        Me.txt_Logs.Location = New System.Drawing.Point(12, 335)
        Me.txt_Logs.Multiline = True
        Me.txt_Logs.Name = "txt_Logs"
        Me.txt_Logs.ReadOnly = True
        Me.txt_Logs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Logs.Size = New System.Drawing.Size(560, 114)
        Me.txt_Logs.TabIndex = 5
        '
        'frm_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 461)
        Me.Controls.Add(Me.txt_Logs)
        Me.Controls.Add(Me.txt_buildprop)
        Me.Controls.Add(Me.btn_BuildPropTweaks)
        Me.Controls.Add(Me.btn_ROMDumper)
        Me.Controls.Add(Me.btn_DeviceInfo)
        Me.Controls.Add(Me.lbl_DevInfo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frm_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Android Tools"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_DevInfo As System.Windows.Forms.Label
    Friend WithEvents btn_DeviceInfo As System.Windows.Forms.Button
    Friend WithEvents btn_ROMDumper As System.Windows.Forms.Button
    Friend WithEvents btn_BuildPropTweaks As System.Windows.Forms.Button
    Friend WithEvents txt_buildprop As System.Windows.Forms.TextBox
    Friend WithEvents txt_Logs As System.Windows.Forms.TextBox
End Class
