<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_ROMDumper
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ROMDumper))
        Me.cbxConverted = New System.Windows.Forms.ComboBox()
        Me.SStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssRootStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssDir = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPCPath = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdBrowse = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.gbxDumperOptions = New System.Windows.Forms.GroupBox()
        Me.cbxStorage = New System.Windows.Forms.ComboBox()
        Me.cmdDump = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbxPartition = New System.Windows.Forms.ListBox()
        Me.tmrTime = New System.Windows.Forms.Timer(Me.components)
        Me.SStrip.SuspendLayout()
        Me.gbxDumperOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbxConverted
        '
        Me.cbxConverted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxConverted.FormattingEnabled = True
        Me.cbxConverted.Items.AddRange(New Object() {"IMG", "BIN", "FLS", "NO EXT"})
        Me.cbxConverted.Location = New System.Drawing.Point(119, 51)
        Me.cbxConverted.Name = "cbxConverted"
        Me.cbxConverted.Size = New System.Drawing.Size(162, 21)
        Me.cbxConverted.TabIndex = 1
        '
        'SStrip
        '
        Me.SStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tssRootStatus, Me.ToolStripStatusLabel2, Me.tssDir, Me.tssTime})
        Me.SStrip.Location = New System.Drawing.Point(0, 373)
        Me.SStrip.Name = "SStrip"
        Me.SStrip.Size = New System.Drawing.Size(312, 22)
        Me.SStrip.TabIndex = 5
        Me.SStrip.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel1.Text = "Root :"
        '
        'tssRootStatus
        '
        Me.tssRootStatus.Name = "tssRootStatus"
        Me.tssRootStatus.Size = New System.Drawing.Size(38, 17)
        Me.tssRootStatus.Text = "status"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(114, 17)
        Me.ToolStripStatusLabel2.Text = "Partitions Directory :"
        '
        'tssDir
        '
        Me.tssDir.Name = "tssDir"
        Me.tssDir.Size = New System.Drawing.Size(21, 17)
        Me.tssDir.Text = "dir"
        '
        'tssTime
        '
        Me.tssTime.Name = "tssTime"
        Me.tssTime.Size = New System.Drawing.Size(31, 17)
        Me.tssTime.Text = "time"
        Me.tssTime.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Converted to :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Dumped to :"
        '
        'txtPCPath
        '
        Me.txtPCPath.Location = New System.Drawing.Point(119, 78)
        Me.txtPCPath.Name = "txtPCPath"
        Me.txtPCPath.ReadOnly = True
        Me.txtPCPath.Size = New System.Drawing.Size(130, 20)
        Me.txtPCPath.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Saved to :"
        '
        'cmdBrowse
        '
        Me.cmdBrowse.Location = New System.Drawing.Point(255, 78)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(26, 20)
        Me.cmdBrowse.TabIndex = 3
        Me.cmdBrowse.Text = "..."
        Me.cmdBrowse.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 271)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(288, 73)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbxDumperOptions
        '
        Me.gbxDumperOptions.Controls.Add(Me.cbxStorage)
        Me.gbxDumperOptions.Controls.Add(Me.Label2)
        Me.gbxDumperOptions.Controls.Add(Me.cmdBrowse)
        Me.gbxDumperOptions.Controls.Add(Me.cbxConverted)
        Me.gbxDumperOptions.Controls.Add(Me.Label1)
        Me.gbxDumperOptions.Controls.Add(Me.txtPCPath)
        Me.gbxDumperOptions.Controls.Add(Me.Label4)
        Me.gbxDumperOptions.Location = New System.Drawing.Point(12, 160)
        Me.gbxDumperOptions.Name = "gbxDumperOptions"
        Me.gbxDumperOptions.Size = New System.Drawing.Size(288, 108)
        Me.gbxDumperOptions.TabIndex = 2
        Me.gbxDumperOptions.TabStop = False
        Me.gbxDumperOptions.Text = "Dumper Options"
        '
        'cbxStorage
        '
        Me.cbxStorage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxStorage.FormattingEnabled = True
        Me.cbxStorage.Location = New System.Drawing.Point(119, 24)
        Me.cbxStorage.Name = "cbxStorage"
        Me.cbxStorage.Size = New System.Drawing.Size(162, 21)
        Me.cbxStorage.TabIndex = 0
        '
        'cmdDump
        '
        Me.cmdDump.Enabled = False
        Me.cmdDump.Location = New System.Drawing.Point(12, 347)
        Me.cmdDump.Name = "cmdDump"
        Me.cmdDump.Size = New System.Drawing.Size(288, 23)
        Me.cmdDump.TabIndex = 4
        Me.cmdDump.Text = "DUMP SELECTED PARTITION"
        Me.cmdDump.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Your device must be rooted to using this feature"
        '
        'lbxPartition
        '
        Me.lbxPartition.FormattingEnabled = True
        Me.lbxPartition.Location = New System.Drawing.Point(12, 25)
        Me.lbxPartition.Name = "lbxPartition"
        Me.lbxPartition.Size = New System.Drawing.Size(288, 134)
        Me.lbxPartition.TabIndex = 1
        '
        'tmrTime
        '
        Me.tmrTime.Enabled = True
        Me.tmrTime.Interval = 1000
        '
        'frm_ROMDumper
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(312, 395)
        Me.Controls.Add(Me.lbxPartition)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdDump)
        Me.Controls.Add(Me.gbxDumperOptions)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.SStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_ROMDumper"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ROM Dumper"
        Me.SStrip.ResumeLayout(False)
        Me.SStrip.PerformLayout()
        Me.gbxDumperOptions.ResumeLayout(False)
        Me.gbxDumperOptions.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbxConverted As ComboBox
    Friend WithEvents SStrip As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents tssRootStatus As ToolStripStatusLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtPCPath As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents cmdBrowse As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents gbxDumperOptions As GroupBox
    Friend WithEvents cmdDump As Button
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents tssDir As ToolStripStatusLabel
    Friend WithEvents cbxStorage As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents lbxPartition As ListBox
    Friend WithEvents tssTime As ToolStripStatusLabel
    Friend WithEvents tmrTime As Timer
End Class
