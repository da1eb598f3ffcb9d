' Declares, as one part of a partial Windows Forms class marked as designer-generated, the
' controls of a device information form. The fields are text boxes, labels, list boxes, group
' boxes, a data grid, tab pages, a tab control and a tooltip. Each field is declared WithEvents,
' so handlers elsewhere in the class can bind to a control's events with Handles clauses. A shared
' Quot string holds a single double-quote character, built with Chr(34).
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_DeviceInfo
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each text box with the txt_pwr_ prefix is declared directly before its numbered Label, and
    ''' every later text box in the block follows the same pairing.
    ''' </summary>
    Friend WithEvents txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig As TextBox
    Friend WithEvents Label93 As Label
    Friend WithEvents txt_pwr_mDreamsActivatedOnSleepByDefaultConfig As TextBox
    Friend WithEvents Label94 As Label
    Friend WithEvents txt_pwr_mDreamsEnabledByDefaultConfig As TextBox
    Friend WithEvents Label95 As Label
    Friend WithEvents txt_pwr_mDreamsSupportedConfig As TextBox
    Friend WithEvents Label96 As Label
    Friend WithEvents txt_pwr_mSuspendWhenScreenOffDueToProximityConfig As TextBox
    Friend WithEvents Label97 As Label
    Friend WithEvents txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig As TextBox
    Friend WithEvents Label98 As Label
    Friend WithEvents txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig As TextBox
    Friend WithEvents Label99 As Label
    Friend WithEvents txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig As TextBox
    Friend WithEvents Label100 As Label
    ''' <summary>
    ''' One ToolTip component can supply hover text for any number of the form's controls.
    ''' </summary>
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Tab_DeviceInfo_Overview As TabPage
    Friend WithEvents Tab_AccountInfo As TabPage
    ''' <summary>
    ''' Dgv_Account is the only grid declared here, and the two text box columns that follow are the
    ''' only columns declared for it.
    ''' </summary>
    Friend WithEvents Dgv_Account As DataGridView
    Friend WithEvents col_AccountName As DataGridViewTextBoxColumn
    Friend WithEvents col_PkgType As DataGridViewTextBoxColumn
    ''' <summary>
    ''' TabControl1 and the TabPage fields around it are declared separately, so which page sits in
    ''' which tab control is not fixed by these declarations.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents Tab_Overview As TabPage
    ''' <summary>
    ''' Fields with the txt_ow_ prefix are the text boxes of the overview group, each paired with
    ''' the Label declared after it.
    ''' </summary>
    Friend WithEvents txt_ow_custominver As TextBox
    Friend WithEvents Label127 As Label
    Friend WithEvents txt_ow_customextver As TextBox
    Friend WithEvents Label126 As Label
    Friend WithEvents txt_ow_buildid As TextBox
    Friend WithEvents Label125 As Label
    Friend WithEvents txt_ow_fingerprint As TextBox
    Friend WithEvents Label124 As Label
    Friend WithEvents txt_ow_securitypatch As TextBox
    Friend WithEvents Label120 As Label
    Friend WithEvents txt_ow_buildate As TextBox
    Friend WithEvents Label121 As Label
    Friend WithEvents txt_ow_cpu64 As TextBox
    Friend WithEvents Label122 As Label
    Friend WithEvents txt_ow_cpu32 As TextBox
    Friend WithEvents Label123 As Label
    Friend WithEvents txt_ow_androidversion As TextBox
    Friend WithEvents Label70 As Label
    Friend WithEvents txt_ow_incremental As TextBox
    Friend WithEvents Label79 As Label
    Friend WithEvents txt_ow_sdk As TextBox
    Friend WithEvents Label112 As Label
    Friend WithEvents txt_ow_localereg As TextBox
    Friend WithEvents Label113 As Label
    Friend WithEvents txt_ow_localelang As TextBox
    Friend WithEvents Label114 As Label
    Friend WithEvents txt_ow_cpu As TextBox
    Friend WithEvents Label115 As Label
    Friend WithEvents txt_ow_platform As TextBox
    Friend WithEvents Label116 As Label
    Friend WithEvents txt_ow_productname As TextBox
    Friend WithEvents Label117 As Label
    Friend WithEvents txt_ow_productbrand As TextBox
    Friend WithEvents Label118 As Label
    Friend WithEvents txt_ow_productmodel As TextBox
    Friend WithEvents Label119 As Label
    ''' <summary>
    ''' Each feature ListBox has its own GroupBox, declared on the line just before it.
    ''' </summary>
    Friend WithEvents Tab_Features As TabPage
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents List_SoftwareFeatures As ListBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents List_HardwareFeatures As ListBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents List_GoogleFeatures As ListBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents List_PlatformFeatures As ListBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents List_SDKFeatures As ListBox

    ' Global
    Dim Quot As String = Chr(34)

End Class
