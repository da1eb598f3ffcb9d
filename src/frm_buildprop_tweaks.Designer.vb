<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_buildprop_tweaks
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_buildprop_tweaks))
        Me.clb_BuildPropTweaks = New System.Windows.Forms.CheckedListBox()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btn_reset = New System.Windows.Forms.Button()
        Me.btn_cancel = New System.Windows.Forms.Button()
        Me.cb_SelectAll = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'clb_BuildPropTweaks
        '
        Me.clb_BuildPropTweaks.CheckOnClick = True
        Me.clb_BuildPropTweaks.FormattingEnabled = True
        Me.clb_BuildPropTweaks.Items.AddRange(New Object() {"Better Responsiveness and Speed", "Hardware Power Saving", "More RAM", "DHA Tunning", "Better Signal Reception", "Sensor Sleep Control", "Faster Bootanimation FPS Speed", "Video Acceleration Enabled HW", "Smoother Video Streaming and Media", "Increase Camera Photo and Video Quality", "Increase JPG Quality to 100%", "Better Image Quality", "Better Call Voice Quality", "Enable Hardware 2D and 3D Rendering", "Enable Quick Power-On Mode", "Minimum Brightness of Your Screen", "Support For IPV4 and IPV6", "Proximity Tweaks", "Dialing Tweaks", "DNS Tweaks", "Dalvik VM Tweaks", "Game Tweaks", "Battery Save", "Bass Audio for Lollipop (5.x)", "Disable Logging", "Disable Kernel Error Checking", "Disable Scrolling Cache", "Disable Strict Mode"})
        Me.clb_BuildPropTweaks.Location = New System.Drawing.Point(13, 13)
        Me.clb_BuildPropTweaks.Name = "clb_BuildPropTweaks"
        Me.clb_BuildPropTweaks.Size = New System.Drawing.Size(259, 199)
        Me.clb_BuildPropTweaks.TabIndex = 0
        '
        'btn_save
        '
        Me.btn_save.Location = New System.Drawing.Point(12, 245)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(75, 31)
        Me.btn_save.TabIndex = 1
        Me.btn_save.Text = "Save"
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'btn_reset
        '
        Me.btn_reset.Location = New System.Drawing.Point(104, 245)
        Me.btn_reset.Name = "btn_reset"
        Me.btn_reset.Size = New System.Drawing.Size(75, 31)
        Me.btn_reset.TabIndex = 2
        Me.btn_reset.Text = "Reset"
        Me.btn_reset.UseVisualStyleBackColor = True
        '
        'btn_cancel
        '
        Me.btn_cancel.Location = New System.Drawing.Point(197, 245)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(75, 31)
        Me.btn_cancel.TabIndex = 3
        Me.btn_cancel.Text = "Cancel"
        Me.btn_cancel.UseVisualStyleBackColor = True
        '
        'cb_SelectAll
        '
        Me.cb_SelectAll.AutoSize = True
        Me.cb_SelectAll.Location = New System.Drawing.Point(202, 218)
        Me.cb_SelectAll.Name = "cb_SelectAll"
        Me.cb_SelectAll.Size = New System.Drawing.Size(70, 17)
        Me.cb_SelectAll.TabIndex = 4
        Me.cb_SelectAll.Text = "Select All"
        Me.cb_SelectAll.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(278, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 261)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frm_buildprop_tweaks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(482, 283)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cb_SelectAll)
        Me.Controls.Add(Me.btn_cancel)
        Me.Controls.Add(Me.btn_reset)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.clb_BuildPropTweaks)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frm_buildprop_tweaks"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Build Prop Tweaks"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents clb_BuildPropTweaks As System.Windows.Forms.CheckedListBox
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents btn_reset As System.Windows.Forms.Button
    Friend WithEvents btn_cancel As System.Windows.Forms.Button
    Friend WithEvents cb_SelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
