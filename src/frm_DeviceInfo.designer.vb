Partial Class frm_DeviceInfo
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Tab_DevInfo = New System.Windows.Forms.TabControl()
        Me.Tab_DeviceInfo_Overview = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tab_Overview = New System.Windows.Forms.TabPage()
        Me.txt_ow_custominver = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.txt_ow_customextver = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.txt_ow_buildid = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.txt_ow_fingerprint = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.txt_ow_securitypatch = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.txt_ow_buildate = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.txt_ow_cpu64 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.txt_ow_cpu32 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.txt_ow_androidversion = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txt_ow_incremental = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txt_ow_sdk = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.txt_ow_localereg = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.txt_ow_localelang = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.txt_ow_cpu = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.txt_ow_platform = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.txt_ow_productname = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.txt_ow_productbrand = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.txt_ow_productmodel = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Tab_Features = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.List_GoogleFeatures = New System.Windows.Forms.ListBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.List_PlatformFeatures = New System.Windows.Forms.ListBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.List_SDKFeatures = New System.Windows.Forms.ListBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.List_SoftwareFeatures = New System.Windows.Forms.ListBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.List_HardwareFeatures = New System.Windows.Forms.ListBox()
        Me.Tab_MemInfo = New System.Windows.Forms.TabPage()
        Me.txt_WritebackTmp = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txt_VmallocChunk = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_Bounce = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txt_VmallocUsed = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txt_VmallocTotal = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txt_CommitAs = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txt_CommitLimit = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txt_NFSUnstable = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txt_PageTables = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txt_KernelStack = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txt_SUnreclaim = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txt_SReclaimable = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txt_Writeback = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_Dirty = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_Slab = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_Shmem = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_Mapped = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_anonPages = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_SwapFree = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt_SwapTotal = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt_Mlocked = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txt_Unevictable = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt_Inactive = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_Active = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_Inactivefile = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_Activefile = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_inactivean = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_Activean = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_SwapCached = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_Cached = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_Buffers = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_memFree = New System.Windows.Forms.TextBox()
        Me.lbl_memFree = New System.Windows.Forms.Label()
        Me.txt_memTotal = New System.Windows.Forms.TextBox()
        Me.lbl_memTotal = New System.Windows.Forms.Label()
        Me.Tab_PowerInfo = New System.Windows.Forms.TabPage()
        Me.Tab_Pwr = New System.Windows.Forms.TabControl()
        Me.Tab_PowerMgrState = New System.Windows.Forms.TabPage()
        Me.txt_pwr_mLastSleepTime = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txt_pwr_mHoldingDisplaySuspendBlocker = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txt_pwr_mHoldingWakeLockSuspendBlocker = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDisplayReady = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txt_pwr_mLastInteractivePowerHintTime = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txt_pwr_mLastUserActivityTimeNoChangeLights = New System.Windows.Forms.TextBox()
        Me.lbl_pwr_mLastUserActivityTimeNoChangeLights = New System.Windows.Forms.Label()
        Me.txt_pwr_mLastUserActivityTime = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txt_pwr_mBatteryLevelLow = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txt_pwr_mLowPowerModeEnabled = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txt_pwr_mLastWakeTime = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txt_pwr_mSandmanSummoned = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txt_pwr_mSandmanScheduled = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txt_pwr_mRequestWaitForNegativeProximity = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txt_pwr_mUserActivitySummary = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txt_pwr_mWakeLockSummary = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txt_pwr_mHalInteractiveModeEnabled = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txt_pwr_mHalAutoSuspendModeEnabled = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txt_pwr_BootCompleted = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txt_pwr_ProximityCompleted = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txt_pwr_SystemReady = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txt_pwr_StayOn = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txt_pwr_DockState = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txt_pwr_PlugType = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txt_pwr_IsPowered = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txt_pwr_Interactive = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txt_pwr_Wakefulness = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txt_pwr_dirty = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Tab_pwr_Sett = New System.Windows.Forms.TabPage()
        Me.txt_pwr_mAutoLowPowerModeSnoozing = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.txt_pwr_mAutoLowPowerModeConfigured = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.txt_pwr_mLowPowerModeSetting = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDozeAfterScreenOffConfig = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDreamsActivateOnDockSetting = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.txt_pwr_mScreenBrightnessSettingDefault = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.txt_mScreenBrightnessSettingMaximum = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.txt_pwr_mScreenBrightnessSettingMinimum = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDozeScreenStateOverrideFromDreamManager = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.txt_pwr_mMinimumScreenOffTimeoutConfig = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txt_pwr_mTemporaryScreenBrightnessSettingOverride = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txt_pwr_mUserActivityTimeoutOverrideFromWindowManager = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txt_pwr_mScreenBrightnessOverrideFromWindowManager = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txt_pwr_mScreenBrightnessModeSetting = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txt_pwr_mMaximumScreenDimRatioConfig = New System.Windows.Forms.TextBox()
        Me.lbl = New System.Windows.Forms.Label()
        Me.txt_mMaximumScreenDimDurationConfig = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txt_pwr_mScreenBrightnessSetting = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.txt_pwr_mStayOnWhilePluggedInSetting = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txt_pwr_mScreenAutoBrightnessAdjustmentSetting = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.txt_pwr_mSleepTimeoutSetting = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.txt_pwr_mScreenOffTimeoutSetting = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDreamsActivateOnSleepSetting = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDreamsEnabledSetting = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDreamsBatteryLevelDrainCutoffConfig = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDreamsEnabledOnBatteryConfig = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDreamsActivatedOnDockByDefaultConfig = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDreamsActivatedOnSleepByDefaultConfig = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDreamsEnabledByDefaultConfig = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDreamsSupportedConfig = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.txt_pwr_mSuspendWhenScreenOffDueToProximityConfig = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Tab_Gfx = New System.Windows.Forms.TabPage()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txt_gfxdumpinfo = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.cobo_packageactive = New System.Windows.Forms.ComboBox()
        Me.Tab_BatteryInfo = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txt_batt_temperature = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txt_batt_tech = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txt_batt_voltage = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txt_batt_scale = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txt_batt_level = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txt_batt_present = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txt_batt_health = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txt_batt_status = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txt_batt_Wirelesspowered = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txt_batt_USBPowered = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txt_batt_ACPowered = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Tab_AccountInfo = New System.Windows.Forms.TabPage()
        Me.Dgv_Account = New System.Windows.Forms.DataGridView()
        Me.col_AccountName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_PkgType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_refresh = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Tab_DevInfo.SuspendLayout()
        Me.Tab_DeviceInfo_Overview.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Tab_Overview.SuspendLayout()
        Me.Tab_Features.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Tab_MemInfo.SuspendLayout()
        Me.Tab_PowerInfo.SuspendLayout()
        Me.Tab_Pwr.SuspendLayout()
        Me.Tab_PowerMgrState.SuspendLayout()
        Me.Tab_pwr_Sett.SuspendLayout()
        Me.Tab_Gfx.SuspendLayout()
        Me.Tab_BatteryInfo.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Tab_AccountInfo.SuspendLayout()
        CType(Me.Dgv_Account, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_DevInfo
        '
        Me.Tab_DevInfo.Controls.Add(Me.Tab_DeviceInfo_Overview)
        Me.Tab_DevInfo.Controls.Add(Me.Tab_MemInfo)
        Me.Tab_DevInfo.Controls.Add(Me.Tab_PowerInfo)
        Me.Tab_DevInfo.Controls.Add(Me.Tab_Gfx)
        Me.Tab_DevInfo.Controls.Add(Me.Tab_BatteryInfo)
        Me.Tab_DevInfo.Controls.Add(Me.Tab_AccountInfo)
        Me.Tab_DevInfo.Location = New System.Drawing.Point(13, 13)
        Me.Tab_DevInfo.Name = "Tab_DevInfo"
        Me.Tab_DevInfo.SelectedIndex = 0
        Me.Tab_DevInfo.Size = New System.Drawing.Size(412, 347)
        Me.Tab_DevInfo.TabIndex = 0
        '
        'Tab_DeviceInfo_Overview
        '
        Me.Tab_DeviceInfo_Overview.AutoScroll = True
        Me.Tab_DeviceInfo_Overview.Controls.Add(Me.TabControl1)
        Me.Tab_DeviceInfo_Overview.Location = New System.Drawing.Point(4, 22)
        Me.Tab_DeviceInfo_Overview.Name = "Tab_DeviceInfo_Overview"
        Me.Tab_DeviceInfo_Overview.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_DeviceInfo_Overview.Size = New System.Drawing.Size(404, 321)
        Me.Tab_DeviceInfo_Overview.TabIndex = 4
        Me.Tab_DeviceInfo_Overview.Text = "Device"
        Me.Tab_DeviceInfo_Overview.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab_Overview)
        Me.TabControl1.Controls.Add(Me.Tab_Features)
        Me.TabControl1.Location = New System.Drawing.Point(7, 7)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(391, 308)
        Me.TabControl1.TabIndex = 0
        '
        'Tab_Overview
        '
        Me.Tab_Overview.AutoScroll = True
        Me.Tab_Overview.Controls.Add(Me.txt_ow_custominver)
        Me.Tab_Overview.Controls.Add(Me.Label127)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_customextver)
        Me.Tab_Overview.Controls.Add(Me.Label126)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_buildid)
        Me.Tab_Overview.Controls.Add(Me.Label125)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_fingerprint)
        Me.Tab_Overview.Controls.Add(Me.Label124)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_securitypatch)
        Me.Tab_Overview.Controls.Add(Me.Label120)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_buildate)
        Me.Tab_Overview.Controls.Add(Me.Label121)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_cpu64)
        Me.Tab_Overview.Controls.Add(Me.Label122)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_cpu32)
        Me.Tab_Overview.Controls.Add(Me.Label123)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_androidversion)
        Me.Tab_Overview.Controls.Add(Me.Label70)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_incremental)
        Me.Tab_Overview.Controls.Add(Me.Label79)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_sdk)
        Me.Tab_Overview.Controls.Add(Me.Label112)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_localereg)
        Me.Tab_Overview.Controls.Add(Me.Label113)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_localelang)
        Me.Tab_Overview.Controls.Add(Me.Label114)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_cpu)
        Me.Tab_Overview.Controls.Add(Me.Label115)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_platform)
        Me.Tab_Overview.Controls.Add(Me.Label116)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_productname)
        Me.Tab_Overview.Controls.Add(Me.Label117)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_productbrand)
        Me.Tab_Overview.Controls.Add(Me.Label118)
        Me.Tab_Overview.Controls.Add(Me.txt_ow_productmodel)
        Me.Tab_Overview.Controls.Add(Me.Label119)
        Me.Tab_Overview.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Overview.Name = "Tab_Overview"
        Me.Tab_Overview.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Overview.Size = New System.Drawing.Size(383, 282)
        Me.Tab_Overview.TabIndex = 0
        Me.Tab_Overview.Text = "Overview"
        Me.Tab_Overview.UseVisualStyleBackColor = True
        '
        'txt_ow_custominver
        '
        Me.txt_ow_custominver.Location = New System.Drawing.Point(114, 272)
        Me.txt_ow_custominver.Name = "txt_ow_custominver"
        Me.txt_ow_custominver.ReadOnly = True
        Me.txt_ow_custominver.Size = New System.Drawing.Size(246, 20)
        Me.txt_ow_custominver.TabIndex = 137
        Me.txt_ow_custominver.Text = "Loading"
        Me.txt_ow_custominver.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(7, 275)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(101, 13)
        Me.Label127.TabIndex = 136
        Me.Label127.Text = "Custom Int Version :"
        '
        'txt_ow_customextver
        '
        Me.txt_ow_customextver.Location = New System.Drawing.Point(114, 246)
        Me.txt_ow_customextver.Name = "txt_ow_customextver"
        Me.txt_ow_customextver.ReadOnly = True
        Me.txt_ow_customextver.Size = New System.Drawing.Size(246, 20)
        Me.txt_ow_customextver.TabIndex = 135
        Me.txt_ow_customextver.Text = "Loading"
        Me.txt_ow_customextver.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(7, 249)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(104, 13)
        Me.Label126.TabIndex = 134
        Me.Label126.Text = "Custom Ext Version :"
        '
        'txt_ow_buildid
        '
        Me.txt_ow_buildid.Location = New System.Drawing.Point(97, 188)
        Me.txt_ow_buildid.Name = "txt_ow_buildid"
        Me.txt_ow_buildid.ReadOnly = True
        Me.txt_ow_buildid.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_buildid.TabIndex = 133
        Me.txt_ow_buildid.Text = "Loading"
        Me.txt_ow_buildid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(7, 191)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(50, 13)
        Me.Label125.TabIndex = 132
        Me.Label125.Text = "Build ID :"
        '
        'txt_ow_fingerprint
        '
        Me.txt_ow_fingerprint.Location = New System.Drawing.Point(114, 220)
        Me.txt_ow_fingerprint.Name = "txt_ow_fingerprint"
        Me.txt_ow_fingerprint.ReadOnly = True
        Me.txt_ow_fingerprint.Size = New System.Drawing.Size(246, 20)
        Me.txt_ow_fingerprint.TabIndex = 131
        Me.txt_ow_fingerprint.Text = "Loading"
        Me.txt_ow_fingerprint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(7, 223)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(88, 13)
        Me.Label124.TabIndex = 130
        Me.Label124.Text = "Build Fingerprint :"
        '
        'txt_ow_securitypatch
        '
        Me.txt_ow_securitypatch.Location = New System.Drawing.Point(278, 162)
        Me.txt_ow_securitypatch.Name = "txt_ow_securitypatch"
        Me.txt_ow_securitypatch.ReadOnly = True
        Me.txt_ow_securitypatch.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_securitypatch.TabIndex = 129
        Me.txt_ow_securitypatch.Text = "Loading"
        Me.txt_ow_securitypatch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(187, 165)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(82, 13)
        Me.Label120.TabIndex = 128
        Me.Label120.Text = "Security Patch :"
        '
        'txt_ow_buildate
        '
        Me.txt_ow_buildate.Location = New System.Drawing.Point(278, 136)
        Me.txt_ow_buildate.Name = "txt_ow_buildate"
        Me.txt_ow_buildate.ReadOnly = True
        Me.txt_ow_buildate.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_buildate.TabIndex = 127
        Me.txt_ow_buildate.Text = "Loading"
        Me.txt_ow_buildate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(187, 139)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(62, 13)
        Me.Label121.TabIndex = 126
        Me.Label121.Text = "Build Date :"
        '
        'txt_ow_cpu64
        '
        Me.txt_ow_cpu64.Location = New System.Drawing.Point(97, 162)
        Me.txt_ow_cpu64.Name = "txt_ow_cpu64"
        Me.txt_ow_cpu64.ReadOnly = True
        Me.txt_ow_cpu64.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_cpu64.TabIndex = 125
        Me.txt_ow_cpu64.Text = "Loading"
        Me.txt_ow_cpu64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(7, 165)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(50, 13)
        Me.Label122.TabIndex = 124
        Me.Label122.Text = "CPU 64 :"
        '
        'txt_ow_cpu32
        '
        Me.txt_ow_cpu32.Location = New System.Drawing.Point(97, 136)
        Me.txt_ow_cpu32.Name = "txt_ow_cpu32"
        Me.txt_ow_cpu32.ReadOnly = True
        Me.txt_ow_cpu32.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_cpu32.TabIndex = 123
        Me.txt_ow_cpu32.Text = "Loading"
        Me.txt_ow_cpu32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(7, 139)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(50, 13)
        Me.Label123.TabIndex = 122
        Me.Label123.Text = "CPU 32 :"
        '
        'txt_ow_androidversion
        '
        Me.txt_ow_androidversion.Location = New System.Drawing.Point(278, 6)
        Me.txt_ow_androidversion.Name = "txt_ow_androidversion"
        Me.txt_ow_androidversion.ReadOnly = True
        Me.txt_ow_androidversion.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_androidversion.TabIndex = 121
        Me.txt_ow_androidversion.Text = "Loading"
        Me.txt_ow_androidversion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(187, 9)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(87, 13)
        Me.Label70.TabIndex = 120
        Me.Label70.Text = "Android Version :"
        '
        'txt_ow_incremental
        '
        Me.txt_ow_incremental.Location = New System.Drawing.Point(278, 58)
        Me.txt_ow_incremental.Name = "txt_ow_incremental"
        Me.txt_ow_incremental.ReadOnly = True
        Me.txt_ow_incremental.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_incremental.TabIndex = 119
        Me.txt_ow_incremental.Text = "Loading"
        Me.txt_ow_incremental.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(187, 61)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(87, 13)
        Me.Label79.TabIndex = 118
        Me.Label79.Text = "Incremental Ver :"
        '
        'txt_ow_sdk
        '
        Me.txt_ow_sdk.Location = New System.Drawing.Point(278, 32)
        Me.txt_ow_sdk.Name = "txt_ow_sdk"
        Me.txt_ow_sdk.ReadOnly = True
        Me.txt_ow_sdk.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_sdk.TabIndex = 117
        Me.txt_ow_sdk.Text = "Loading"
        Me.txt_ow_sdk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(187, 35)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(74, 13)
        Me.Label112.TabIndex = 116
        Me.Label112.Text = "Android SDK :"
        '
        'txt_ow_localereg
        '
        Me.txt_ow_localereg.Location = New System.Drawing.Point(278, 110)
        Me.txt_ow_localereg.Name = "txt_ow_localereg"
        Me.txt_ow_localereg.ReadOnly = True
        Me.txt_ow_localereg.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_localereg.TabIndex = 115
        Me.txt_ow_localereg.Text = "Loading"
        Me.txt_ow_localereg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(187, 113)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(82, 13)
        Me.Label113.TabIndex = 114
        Me.Label113.Text = "Locale Region :"
        '
        'txt_ow_localelang
        '
        Me.txt_ow_localelang.Location = New System.Drawing.Point(278, 84)
        Me.txt_ow_localelang.Name = "txt_ow_localelang"
        Me.txt_ow_localelang.ReadOnly = True
        Me.txt_ow_localelang.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_localelang.TabIndex = 113
        Me.txt_ow_localelang.Text = "Loading"
        Me.txt_ow_localelang.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(187, 87)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(72, 13)
        Me.Label114.TabIndex = 112
        Me.Label114.Text = "Locale Lang :"
        '
        'txt_ow_cpu
        '
        Me.txt_ow_cpu.Location = New System.Drawing.Point(97, 110)
        Me.txt_ow_cpu.Name = "txt_ow_cpu"
        Me.txt_ow_cpu.ReadOnly = True
        Me.txt_ow_cpu.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_cpu.TabIndex = 111
        Me.txt_ow_cpu.Text = "Loading"
        Me.txt_ow_cpu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(7, 113)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(35, 13)
        Me.Label115.TabIndex = 110
        Me.Label115.Text = "CPU :"
        '
        'txt_ow_platform
        '
        Me.txt_ow_platform.Location = New System.Drawing.Point(97, 84)
        Me.txt_ow_platform.Name = "txt_ow_platform"
        Me.txt_ow_platform.ReadOnly = True
        Me.txt_ow_platform.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_platform.TabIndex = 109
        Me.txt_ow_platform.Text = "Loading"
        Me.txt_ow_platform.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(7, 87)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(51, 13)
        Me.Label116.TabIndex = 108
        Me.Label116.Text = "Platform :"
        '
        'txt_ow_productname
        '
        Me.txt_ow_productname.Location = New System.Drawing.Point(97, 58)
        Me.txt_ow_productname.Name = "txt_ow_productname"
        Me.txt_ow_productname.ReadOnly = True
        Me.txt_ow_productname.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_productname.TabIndex = 107
        Me.txt_ow_productname.Text = "Loading"
        Me.txt_ow_productname.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(7, 61)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(81, 13)
        Me.Label117.TabIndex = 106
        Me.Label117.Text = "Product Name :"
        '
        'txt_ow_productbrand
        '
        Me.txt_ow_productbrand.Location = New System.Drawing.Point(97, 32)
        Me.txt_ow_productbrand.Name = "txt_ow_productbrand"
        Me.txt_ow_productbrand.ReadOnly = True
        Me.txt_ow_productbrand.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_productbrand.TabIndex = 105
        Me.txt_ow_productbrand.Text = "Loading"
        Me.txt_ow_productbrand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(7, 35)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(81, 13)
        Me.Label118.TabIndex = 104
        Me.Label118.Text = "Product Brand :"
        '
        'txt_ow_productmodel
        '
        Me.txt_ow_productmodel.Location = New System.Drawing.Point(97, 6)
        Me.txt_ow_productmodel.Name = "txt_ow_productmodel"
        Me.txt_ow_productmodel.ReadOnly = True
        Me.txt_ow_productmodel.Size = New System.Drawing.Size(83, 20)
        Me.txt_ow_productmodel.TabIndex = 103
        Me.txt_ow_productmodel.Text = "Loading"
        Me.txt_ow_productmodel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(7, 9)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(82, 13)
        Me.Label119.TabIndex = 102
        Me.Label119.Text = "Product Model :"
        '
        'Tab_Features
        '
        Me.Tab_Features.AutoScroll = True
        Me.Tab_Features.Controls.Add(Me.GroupBox7)
        Me.Tab_Features.Controls.Add(Me.GroupBox6)
        Me.Tab_Features.Controls.Add(Me.GroupBox5)
        Me.Tab_Features.Controls.Add(Me.GroupBox4)
        Me.Tab_Features.Controls.Add(Me.GroupBox3)
        Me.Tab_Features.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Features.Name = "Tab_Features"
        Me.Tab_Features.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Features.Size = New System.Drawing.Size(383, 282)
        Me.Tab_Features.TabIndex = 1
        Me.Tab_Features.Text = "Device Features"
        Me.Tab_Features.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.List_GoogleFeatures)
        Me.GroupBox7.Location = New System.Drawing.Point(216, 345)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(142, 124)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Google"
        '
        'List_GoogleFeatures
        '
        Me.List_GoogleFeatures.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.List_GoogleFeatures.FormattingEnabled = True
        Me.List_GoogleFeatures.Location = New System.Drawing.Point(6, 19)
        Me.List_GoogleFeatures.Name = "List_GoogleFeatures"
        Me.List_GoogleFeatures.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.List_GoogleFeatures.Size = New System.Drawing.Size(129, 95)
        Me.List_GoogleFeatures.TabIndex = 1
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.List_PlatformFeatures)
        Me.GroupBox6.Location = New System.Drawing.Point(102, 345)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(108, 124)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Platform"
        '
        'List_PlatformFeatures
        '
        Me.List_PlatformFeatures.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.List_PlatformFeatures.FormattingEnabled = True
        Me.List_PlatformFeatures.Location = New System.Drawing.Point(6, 19)
        Me.List_PlatformFeatures.Name = "List_PlatformFeatures"
        Me.List_PlatformFeatures.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.List_PlatformFeatures.Size = New System.Drawing.Size(93, 95)
        Me.List_PlatformFeatures.TabIndex = 1
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.List_SDKFeatures)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 345)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(89, 124)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "SDK"
        '
        'List_SDKFeatures
        '
        Me.List_SDKFeatures.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.List_SDKFeatures.FormattingEnabled = True
        Me.List_SDKFeatures.Location = New System.Drawing.Point(6, 19)
        Me.List_SDKFeatures.Name = "List_SDKFeatures"
        Me.List_SDKFeatures.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.List_SDKFeatures.Size = New System.Drawing.Size(76, 95)
        Me.List_SDKFeatures.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.List_SoftwareFeatures)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 176)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(350, 163)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Softwares"
        '
        'List_SoftwareFeatures
        '
        Me.List_SoftwareFeatures.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.List_SoftwareFeatures.FormattingEnabled = True
        Me.List_SoftwareFeatures.Location = New System.Drawing.Point(6, 19)
        Me.List_SoftwareFeatures.Name = "List_SoftwareFeatures"
        Me.List_SoftwareFeatures.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.List_SoftwareFeatures.Size = New System.Drawing.Size(338, 134)
        Me.List_SoftwareFeatures.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.List_HardwareFeatures)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(350, 163)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Hardware"
        '
        'List_HardwareFeatures
        '
        Me.List_HardwareFeatures.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.List_HardwareFeatures.FormattingEnabled = True
        Me.List_HardwareFeatures.Location = New System.Drawing.Point(6, 19)
        Me.List_HardwareFeatures.Name = "List_HardwareFeatures"
        Me.List_HardwareFeatures.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.List_HardwareFeatures.Size = New System.Drawing.Size(338, 134)
        Me.List_HardwareFeatures.TabIndex = 1
        '
        'Tab_MemInfo
        '
        Me.Tab_MemInfo.AutoScroll = True
        Me.Tab_MemInfo.Controls.Add(Me.txt_WritebackTmp)
        Me.Tab_MemInfo.Controls.Add(Me.Label21)
        Me.Tab_MemInfo.Controls.Add(Me.txt_VmallocChunk)
        Me.Tab_MemInfo.Controls.Add(Me.Label16)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Bounce)
        Me.Tab_MemInfo.Controls.Add(Me.Label22)
        Me.Tab_MemInfo.Controls.Add(Me.txt_VmallocUsed)
        Me.Tab_MemInfo.Controls.Add(Me.Label23)
        Me.Tab_MemInfo.Controls.Add(Me.txt_VmallocTotal)
        Me.Tab_MemInfo.Controls.Add(Me.Label24)
        Me.Tab_MemInfo.Controls.Add(Me.txt_CommitAs)
        Me.Tab_MemInfo.Controls.Add(Me.Label25)
        Me.Tab_MemInfo.Controls.Add(Me.txt_CommitLimit)
        Me.Tab_MemInfo.Controls.Add(Me.Label26)
        Me.Tab_MemInfo.Controls.Add(Me.txt_NFSUnstable)
        Me.Tab_MemInfo.Controls.Add(Me.Label27)
        Me.Tab_MemInfo.Controls.Add(Me.txt_PageTables)
        Me.Tab_MemInfo.Controls.Add(Me.Label28)
        Me.Tab_MemInfo.Controls.Add(Me.txt_KernelStack)
        Me.Tab_MemInfo.Controls.Add(Me.Label29)
        Me.Tab_MemInfo.Controls.Add(Me.txt_SUnreclaim)
        Me.Tab_MemInfo.Controls.Add(Me.Label30)
        Me.Tab_MemInfo.Controls.Add(Me.txt_SReclaimable)
        Me.Tab_MemInfo.Controls.Add(Me.Label31)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Writeback)
        Me.Tab_MemInfo.Controls.Add(Me.Label10)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Dirty)
        Me.Tab_MemInfo.Controls.Add(Me.Label11)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Slab)
        Me.Tab_MemInfo.Controls.Add(Me.Label12)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Shmem)
        Me.Tab_MemInfo.Controls.Add(Me.Label13)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Mapped)
        Me.Tab_MemInfo.Controls.Add(Me.Label14)
        Me.Tab_MemInfo.Controls.Add(Me.txt_anonPages)
        Me.Tab_MemInfo.Controls.Add(Me.Label15)
        Me.Tab_MemInfo.Controls.Add(Me.txt_SwapFree)
        Me.Tab_MemInfo.Controls.Add(Me.Label17)
        Me.Tab_MemInfo.Controls.Add(Me.txt_SwapTotal)
        Me.Tab_MemInfo.Controls.Add(Me.Label18)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Mlocked)
        Me.Tab_MemInfo.Controls.Add(Me.Label19)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Unevictable)
        Me.Tab_MemInfo.Controls.Add(Me.Label20)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Inactive)
        Me.Tab_MemInfo.Controls.Add(Me.Label8)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Active)
        Me.Tab_MemInfo.Controls.Add(Me.Label9)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Inactivefile)
        Me.Tab_MemInfo.Controls.Add(Me.Label6)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Activefile)
        Me.Tab_MemInfo.Controls.Add(Me.Label7)
        Me.Tab_MemInfo.Controls.Add(Me.txt_inactivean)
        Me.Tab_MemInfo.Controls.Add(Me.Label5)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Activean)
        Me.Tab_MemInfo.Controls.Add(Me.Label3)
        Me.Tab_MemInfo.Controls.Add(Me.txt_SwapCached)
        Me.Tab_MemInfo.Controls.Add(Me.Label4)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Cached)
        Me.Tab_MemInfo.Controls.Add(Me.Label1)
        Me.Tab_MemInfo.Controls.Add(Me.txt_Buffers)
        Me.Tab_MemInfo.Controls.Add(Me.Label2)
        Me.Tab_MemInfo.Controls.Add(Me.txt_memFree)
        Me.Tab_MemInfo.Controls.Add(Me.lbl_memFree)
        Me.Tab_MemInfo.Controls.Add(Me.txt_memTotal)
        Me.Tab_MemInfo.Controls.Add(Me.lbl_memTotal)
        Me.Tab_MemInfo.Location = New System.Drawing.Point(4, 22)
        Me.Tab_MemInfo.Name = "Tab_MemInfo"
        Me.Tab_MemInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_MemInfo.Size = New System.Drawing.Size(404, 321)
        Me.Tab_MemInfo.TabIndex = 0
        Me.Tab_MemInfo.Text = "Memory Info"
        Me.Tab_MemInfo.UseVisualStyleBackColor = True
        '
        'txt_WritebackTmp
        '
        Me.txt_WritebackTmp.Location = New System.Drawing.Point(278, 7)
        Me.txt_WritebackTmp.Name = "txt_WritebackTmp"
        Me.txt_WritebackTmp.ReadOnly = True
        Me.txt_WritebackTmp.Size = New System.Drawing.Size(69, 20)
        Me.txt_WritebackTmp.TabIndex = 65
        Me.txt_WritebackTmp.Text = "Loading"
        Me.txt_WritebackTmp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(188, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(86, 13)
        Me.Label21.TabIndex = 64
        Me.Label21.Text = "Writeback Tmp :"
        '
        'txt_VmallocChunk
        '
        Me.txt_VmallocChunk.Location = New System.Drawing.Point(98, 397)
        Me.txt_VmallocChunk.Name = "txt_VmallocChunk"
        Me.txt_VmallocChunk.ReadOnly = True
        Me.txt_VmallocChunk.Size = New System.Drawing.Size(69, 20)
        Me.txt_VmallocChunk.TabIndex = 31
        Me.txt_VmallocChunk.Text = "Loading"
        Me.txt_VmallocChunk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 400)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(84, 13)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Vmalloc Chunk :"
        '
        'txt_Bounce
        '
        Me.txt_Bounce.Location = New System.Drawing.Point(278, 319)
        Me.txt_Bounce.Name = "txt_Bounce"
        Me.txt_Bounce.ReadOnly = True
        Me.txt_Bounce.Size = New System.Drawing.Size(69, 20)
        Me.txt_Bounce.TabIndex = 63
        Me.txt_Bounce.Text = "Loading"
        Me.txt_Bounce.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(188, 322)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(50, 13)
        Me.Label22.TabIndex = 62
        Me.Label22.Text = "Bounce :"
        '
        'txt_VmallocUsed
        '
        Me.txt_VmallocUsed.Location = New System.Drawing.Point(278, 397)
        Me.txt_VmallocUsed.Name = "txt_VmallocUsed"
        Me.txt_VmallocUsed.ReadOnly = True
        Me.txt_VmallocUsed.Size = New System.Drawing.Size(69, 20)
        Me.txt_VmallocUsed.TabIndex = 61
        Me.txt_VmallocUsed.Text = "Loading"
        Me.txt_VmallocUsed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(188, 400)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 13)
        Me.Label23.TabIndex = 60
        Me.Label23.Text = "Vmalloc Used :"
        '
        'txt_VmallocTotal
        '
        Me.txt_VmallocTotal.Location = New System.Drawing.Point(98, 423)
        Me.txt_VmallocTotal.Name = "txt_VmallocTotal"
        Me.txt_VmallocTotal.ReadOnly = True
        Me.txt_VmallocTotal.Size = New System.Drawing.Size(69, 20)
        Me.txt_VmallocTotal.TabIndex = 59
        Me.txt_VmallocTotal.Text = "Loading"
        Me.txt_VmallocTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 426)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 13)
        Me.Label24.TabIndex = 58
        Me.Label24.Text = "Vmalloc Total :"
        '
        'txt_CommitAs
        '
        Me.txt_CommitAs.Location = New System.Drawing.Point(278, 371)
        Me.txt_CommitAs.Name = "txt_CommitAs"
        Me.txt_CommitAs.ReadOnly = True
        Me.txt_CommitAs.Size = New System.Drawing.Size(69, 20)
        Me.txt_CommitAs.TabIndex = 57
        Me.txt_CommitAs.Text = "Loading"
        Me.txt_CommitAs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(188, 374)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(79, 13)
        Me.Label25.TabIndex = 56
        Me.Label25.Text = "Committed AS :"
        '
        'txt_CommitLimit
        '
        Me.txt_CommitLimit.Location = New System.Drawing.Point(278, 345)
        Me.txt_CommitLimit.Name = "txt_CommitLimit"
        Me.txt_CommitLimit.ReadOnly = True
        Me.txt_CommitLimit.Size = New System.Drawing.Size(69, 20)
        Me.txt_CommitLimit.TabIndex = 55
        Me.txt_CommitLimit.Text = "Loading"
        Me.txt_CommitLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(188, 348)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(71, 13)
        Me.Label26.TabIndex = 54
        Me.Label26.Text = "Commit Limit :"
        '
        'txt_NFSUnstable
        '
        Me.txt_NFSUnstable.Location = New System.Drawing.Point(278, 293)
        Me.txt_NFSUnstable.Name = "txt_NFSUnstable"
        Me.txt_NFSUnstable.ReadOnly = True
        Me.txt_NFSUnstable.Size = New System.Drawing.Size(69, 20)
        Me.txt_NFSUnstable.TabIndex = 53
        Me.txt_NFSUnstable.Text = "Loading"
        Me.txt_NFSUnstable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(188, 296)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(79, 13)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "NFS Unstable :"
        '
        'txt_PageTables
        '
        Me.txt_PageTables.Location = New System.Drawing.Point(278, 267)
        Me.txt_PageTables.Name = "txt_PageTables"
        Me.txt_PageTables.ReadOnly = True
        Me.txt_PageTables.Size = New System.Drawing.Size(69, 20)
        Me.txt_PageTables.TabIndex = 51
        Me.txt_PageTables.Text = "Loading"
        Me.txt_PageTables.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(188, 270)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(73, 13)
        Me.Label28.TabIndex = 50
        Me.Label28.Text = "Page Tables :"
        '
        'txt_KernelStack
        '
        Me.txt_KernelStack.Location = New System.Drawing.Point(278, 241)
        Me.txt_KernelStack.Name = "txt_KernelStack"
        Me.txt_KernelStack.ReadOnly = True
        Me.txt_KernelStack.Size = New System.Drawing.Size(69, 20)
        Me.txt_KernelStack.TabIndex = 49
        Me.txt_KernelStack.Text = "Loading"
        Me.txt_KernelStack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(188, 244)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(74, 13)
        Me.Label29.TabIndex = 48
        Me.Label29.Text = "Kernel Stack :"
        '
        'txt_SUnreclaim
        '
        Me.txt_SUnreclaim.Location = New System.Drawing.Point(278, 215)
        Me.txt_SUnreclaim.Name = "txt_SUnreclaim"
        Me.txt_SUnreclaim.ReadOnly = True
        Me.txt_SUnreclaim.Size = New System.Drawing.Size(69, 20)
        Me.txt_SUnreclaim.TabIndex = 47
        Me.txt_SUnreclaim.Text = "Loading"
        Me.txt_SUnreclaim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(188, 218)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 13)
        Me.Label30.TabIndex = 46
        Me.Label30.Text = "S Unreclaim :"
        '
        'txt_SReclaimable
        '
        Me.txt_SReclaimable.Location = New System.Drawing.Point(278, 189)
        Me.txt_SReclaimable.Name = "txt_SReclaimable"
        Me.txt_SReclaimable.ReadOnly = True
        Me.txt_SReclaimable.Size = New System.Drawing.Size(69, 20)
        Me.txt_SReclaimable.TabIndex = 45
        Me.txt_SReclaimable.Text = "Loading"
        Me.txt_SReclaimable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(188, 192)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(81, 13)
        Me.Label31.TabIndex = 44
        Me.Label31.Text = "S Reclaimable :"
        '
        'txt_Writeback
        '
        Me.txt_Writeback.Location = New System.Drawing.Point(278, 59)
        Me.txt_Writeback.Name = "txt_Writeback"
        Me.txt_Writeback.ReadOnly = True
        Me.txt_Writeback.Size = New System.Drawing.Size(69, 20)
        Me.txt_Writeback.TabIndex = 43
        Me.txt_Writeback.Text = "Loading"
        Me.txt_Writeback.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(188, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 13)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Writeback :"
        '
        'txt_Dirty
        '
        Me.txt_Dirty.Location = New System.Drawing.Point(278, 33)
        Me.txt_Dirty.Name = "txt_Dirty"
        Me.txt_Dirty.ReadOnly = True
        Me.txt_Dirty.Size = New System.Drawing.Size(69, 20)
        Me.txt_Dirty.TabIndex = 41
        Me.txt_Dirty.Text = "Loading"
        Me.txt_Dirty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(188, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 13)
        Me.Label11.TabIndex = 40
        Me.Label11.Text = "Dirty :"
        '
        'txt_Slab
        '
        Me.txt_Slab.Location = New System.Drawing.Point(278, 163)
        Me.txt_Slab.Name = "txt_Slab"
        Me.txt_Slab.ReadOnly = True
        Me.txt_Slab.Size = New System.Drawing.Size(69, 20)
        Me.txt_Slab.TabIndex = 39
        Me.txt_Slab.Text = "Loading"
        Me.txt_Slab.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(188, 166)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 13)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "Slab :"
        '
        'txt_Shmem
        '
        Me.txt_Shmem.Location = New System.Drawing.Point(278, 137)
        Me.txt_Shmem.Name = "txt_Shmem"
        Me.txt_Shmem.ReadOnly = True
        Me.txt_Shmem.Size = New System.Drawing.Size(69, 20)
        Me.txt_Shmem.TabIndex = 37
        Me.txt_Shmem.Text = "Loading"
        Me.txt_Shmem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(188, 140)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 13)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Shmem :"
        '
        'txt_Mapped
        '
        Me.txt_Mapped.Location = New System.Drawing.Point(278, 111)
        Me.txt_Mapped.Name = "txt_Mapped"
        Me.txt_Mapped.ReadOnly = True
        Me.txt_Mapped.Size = New System.Drawing.Size(69, 20)
        Me.txt_Mapped.TabIndex = 35
        Me.txt_Mapped.Text = "Loading"
        Me.txt_Mapped.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(188, 114)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 13)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Mapped :"
        '
        'txt_anonPages
        '
        Me.txt_anonPages.Location = New System.Drawing.Point(278, 85)
        Me.txt_anonPages.Name = "txt_anonPages"
        Me.txt_anonPages.ReadOnly = True
        Me.txt_anonPages.Size = New System.Drawing.Size(69, 20)
        Me.txt_anonPages.TabIndex = 33
        Me.txt_anonPages.Text = "Loading"
        Me.txt_anonPages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(188, 88)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 13)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Anon Pages :"
        '
        'txt_SwapFree
        '
        Me.txt_SwapFree.Location = New System.Drawing.Point(98, 371)
        Me.txt_SwapFree.Name = "txt_SwapFree"
        Me.txt_SwapFree.ReadOnly = True
        Me.txt_SwapFree.Size = New System.Drawing.Size(69, 20)
        Me.txt_SwapFree.TabIndex = 29
        Me.txt_SwapFree.Text = "Loading"
        Me.txt_SwapFree.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 374)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "Swap Free :"
        '
        'txt_SwapTotal
        '
        Me.txt_SwapTotal.Location = New System.Drawing.Point(98, 345)
        Me.txt_SwapTotal.Name = "txt_SwapTotal"
        Me.txt_SwapTotal.ReadOnly = True
        Me.txt_SwapTotal.Size = New System.Drawing.Size(69, 20)
        Me.txt_SwapTotal.TabIndex = 27
        Me.txt_SwapTotal.Text = "Loading"
        Me.txt_SwapTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 348)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 13)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Swap Total :"
        '
        'txt_Mlocked
        '
        Me.txt_Mlocked.Location = New System.Drawing.Point(98, 319)
        Me.txt_Mlocked.Name = "txt_Mlocked"
        Me.txt_Mlocked.ReadOnly = True
        Me.txt_Mlocked.Size = New System.Drawing.Size(69, 20)
        Me.txt_Mlocked.TabIndex = 25
        Me.txt_Mlocked.Text = "Loading"
        Me.txt_Mlocked.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 322)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 13)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Mlocked :"
        '
        'txt_Unevictable
        '
        Me.txt_Unevictable.Location = New System.Drawing.Point(98, 293)
        Me.txt_Unevictable.Name = "txt_Unevictable"
        Me.txt_Unevictable.ReadOnly = True
        Me.txt_Unevictable.Size = New System.Drawing.Size(69, 20)
        Me.txt_Unevictable.TabIndex = 23
        Me.txt_Unevictable.Text = "Loading"
        Me.txt_Unevictable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 296)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 13)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "Unevictable :"
        '
        'txt_Inactive
        '
        Me.txt_Inactive.Location = New System.Drawing.Point(98, 163)
        Me.txt_Inactive.Name = "txt_Inactive"
        Me.txt_Inactive.ReadOnly = True
        Me.txt_Inactive.Size = New System.Drawing.Size(69, 20)
        Me.txt_Inactive.TabIndex = 21
        Me.txt_Inactive.Text = "Loading"
        Me.txt_Inactive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 166)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Incative :"
        '
        'txt_Active
        '
        Me.txt_Active.Location = New System.Drawing.Point(98, 137)
        Me.txt_Active.Name = "txt_Active"
        Me.txt_Active.ReadOnly = True
        Me.txt_Active.Size = New System.Drawing.Size(69, 20)
        Me.txt_Active.TabIndex = 19
        Me.txt_Active.Text = "Loading"
        Me.txt_Active.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 140)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Active :"
        '
        'txt_Inactivefile
        '
        Me.txt_Inactivefile.Location = New System.Drawing.Point(98, 267)
        Me.txt_Inactivefile.Name = "txt_Inactivefile"
        Me.txt_Inactivefile.ReadOnly = True
        Me.txt_Inactivefile.Size = New System.Drawing.Size(69, 20)
        Me.txt_Inactivefile.TabIndex = 17
        Me.txt_Inactivefile.Text = "Loading"
        Me.txt_Inactivefile.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 270)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Incative (file) :"
        '
        'txt_Activefile
        '
        Me.txt_Activefile.Location = New System.Drawing.Point(98, 241)
        Me.txt_Activefile.Name = "txt_Activefile"
        Me.txt_Activefile.ReadOnly = True
        Me.txt_Activefile.Size = New System.Drawing.Size(69, 20)
        Me.txt_Activefile.TabIndex = 15
        Me.txt_Activefile.Text = "Loading"
        Me.txt_Activefile.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 244)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Active (file) :"
        '
        'txt_inactivean
        '
        Me.txt_inactivean.Location = New System.Drawing.Point(98, 215)
        Me.txt_inactivean.Name = "txt_inactivean"
        Me.txt_inactivean.ReadOnly = True
        Me.txt_inactivean.Size = New System.Drawing.Size(69, 20)
        Me.txt_inactivean.TabIndex = 13
        Me.txt_inactivean.Text = "Loading"
        Me.txt_inactivean.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 218)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Incative (anon) :"
        '
        'txt_Activean
        '
        Me.txt_Activean.Location = New System.Drawing.Point(98, 189)
        Me.txt_Activean.Name = "txt_Activean"
        Me.txt_Activean.ReadOnly = True
        Me.txt_Activean.Size = New System.Drawing.Size(69, 20)
        Me.txt_Activean.TabIndex = 11
        Me.txt_Activean.Text = "Loading"
        Me.txt_Activean.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Active (anon) :"
        '
        'txt_SwapCached
        '
        Me.txt_SwapCached.Location = New System.Drawing.Point(98, 111)
        Me.txt_SwapCached.Name = "txt_SwapCached"
        Me.txt_SwapCached.ReadOnly = True
        Me.txt_SwapCached.Size = New System.Drawing.Size(69, 20)
        Me.txt_SwapCached.TabIndex = 9
        Me.txt_SwapCached.Text = "Loading"
        Me.txt_SwapCached.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Swap Cached :"
        '
        'txt_Cached
        '
        Me.txt_Cached.Location = New System.Drawing.Point(98, 85)
        Me.txt_Cached.Name = "txt_Cached"
        Me.txt_Cached.ReadOnly = True
        Me.txt_Cached.Size = New System.Drawing.Size(69, 20)
        Me.txt_Cached.TabIndex = 7
        Me.txt_Cached.Text = "Loading"
        Me.txt_Cached.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Cached :"
        '
        'txt_Buffers
        '
        Me.txt_Buffers.Location = New System.Drawing.Point(98, 59)
        Me.txt_Buffers.Name = "txt_Buffers"
        Me.txt_Buffers.ReadOnly = True
        Me.txt_Buffers.Size = New System.Drawing.Size(69, 20)
        Me.txt_Buffers.TabIndex = 5
        Me.txt_Buffers.Text = "Loading"
        Me.txt_Buffers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Buffers :"
        '
        'txt_memFree
        '
        Me.txt_memFree.Location = New System.Drawing.Point(98, 33)
        Me.txt_memFree.Name = "txt_memFree"
        Me.txt_memFree.ReadOnly = True
        Me.txt_memFree.Size = New System.Drawing.Size(69, 20)
        Me.txt_memFree.TabIndex = 3
        Me.txt_memFree.Text = "Loading"
        Me.txt_memFree.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_memFree
        '
        Me.lbl_memFree.AutoSize = True
        Me.lbl_memFree.Location = New System.Drawing.Point(8, 36)
        Me.lbl_memFree.Name = "lbl_memFree"
        Me.lbl_memFree.Size = New System.Drawing.Size(74, 13)
        Me.lbl_memFree.TabIndex = 2
        Me.lbl_memFree.Text = "Memory Free :"
        '
        'txt_memTotal
        '
        Me.txt_memTotal.Location = New System.Drawing.Point(98, 7)
        Me.txt_memTotal.Name = "txt_memTotal"
        Me.txt_memTotal.ReadOnly = True
        Me.txt_memTotal.Size = New System.Drawing.Size(69, 20)
        Me.txt_memTotal.TabIndex = 1
        Me.txt_memTotal.Text = "Loading"
        Me.txt_memTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_memTotal
        '
        Me.lbl_memTotal.AutoSize = True
        Me.lbl_memTotal.Location = New System.Drawing.Point(8, 10)
        Me.lbl_memTotal.Name = "lbl_memTotal"
        Me.lbl_memTotal.Size = New System.Drawing.Size(77, 13)
        Me.lbl_memTotal.TabIndex = 0
        Me.lbl_memTotal.Text = "Memory Total :"
        '
        'Tab_PowerInfo
        '
        Me.Tab_PowerInfo.Controls.Add(Me.Tab_Pwr)
        Me.Tab_PowerInfo.Location = New System.Drawing.Point(4, 22)
        Me.Tab_PowerInfo.Name = "Tab_PowerInfo"
        Me.Tab_PowerInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_PowerInfo.Size = New System.Drawing.Size(404, 321)
        Me.Tab_PowerInfo.TabIndex = 3
        Me.Tab_PowerInfo.Text = "Power Info"
        Me.Tab_PowerInfo.UseVisualStyleBackColor = True
        '
        'Tab_Pwr
        '
        Me.Tab_Pwr.Controls.Add(Me.Tab_PowerMgrState)
        Me.Tab_Pwr.Controls.Add(Me.Tab_pwr_Sett)
        Me.Tab_Pwr.Location = New System.Drawing.Point(7, 7)
        Me.Tab_Pwr.Name = "Tab_Pwr"
        Me.Tab_Pwr.SelectedIndex = 0
        Me.Tab_Pwr.Size = New System.Drawing.Size(388, 301)
        Me.Tab_Pwr.TabIndex = 0
        '
        'Tab_PowerMgrState
        '
        Me.Tab_PowerMgrState.AutoScroll = True
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mLastSleepTime)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label74)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mHoldingDisplaySuspendBlocker)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label72)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mHoldingWakeLockSuspendBlocker)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label73)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mDisplayReady)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label68)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mLastInteractivePowerHintTime)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label69)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mLastUserActivityTimeNoChangeLights)
        Me.Tab_PowerMgrState.Controls.Add(Me.lbl_pwr_mLastUserActivityTimeNoChangeLights)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mLastUserActivityTime)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label71)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mBatteryLevelLow)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label58)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mLowPowerModeEnabled)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label59)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mLastWakeTime)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label60)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mSandmanSummoned)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label61)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mSandmanScheduled)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label62)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mRequestWaitForNegativeProximity)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label63)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mUserActivitySummary)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label64)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mWakeLockSummary)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label65)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mHalInteractiveModeEnabled)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label66)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_mHalAutoSuspendModeEnabled)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label67)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_BootCompleted)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label56)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_ProximityCompleted)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label57)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_SystemReady)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label53)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_StayOn)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label54)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_DockState)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label55)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_PlugType)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label46)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_IsPowered)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label47)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_Interactive)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label48)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_Wakefulness)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label51)
        Me.Tab_PowerMgrState.Controls.Add(Me.txt_pwr_dirty)
        Me.Tab_PowerMgrState.Controls.Add(Me.Label52)
        Me.Tab_PowerMgrState.Location = New System.Drawing.Point(4, 22)
        Me.Tab_PowerMgrState.Name = "Tab_PowerMgrState"
        Me.Tab_PowerMgrState.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_PowerMgrState.Size = New System.Drawing.Size(380, 275)
        Me.Tab_PowerMgrState.TabIndex = 0
        Me.Tab_PowerMgrState.Text = "Power Manager"
        Me.Tab_PowerMgrState.UseVisualStyleBackColor = True
        '
        'txt_pwr_mLastSleepTime
        '
        Me.txt_pwr_mLastSleepTime.Location = New System.Drawing.Point(283, 6)
        Me.txt_pwr_mLastSleepTime.Name = "txt_pwr_mLastSleepTime"
        Me.txt_pwr_mLastSleepTime.ReadOnly = True
        Me.txt_pwr_mLastSleepTime.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mLastSleepTime.TabIndex = 63
        Me.txt_pwr_mLastSleepTime.Text = "Loading"
        Me.txt_pwr_mLastSleepTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(183, 9)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(89, 13)
        Me.Label74.TabIndex = 62
        Me.Label74.Text = "Last Sleep Time :"
        '
        'txt_pwr_mHoldingDisplaySuspendBlocker
        '
        Me.txt_pwr_mHoldingDisplaySuspendBlocker.Location = New System.Drawing.Point(283, 318)
        Me.txt_pwr_mHoldingDisplaySuspendBlocker.Name = "txt_pwr_mHoldingDisplaySuspendBlocker"
        Me.txt_pwr_mHoldingDisplaySuspendBlocker.ReadOnly = True
        Me.txt_pwr_mHoldingDisplaySuspendBlocker.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mHoldingDisplaySuspendBlocker.TabIndex = 61
        Me.txt_pwr_mHoldingDisplaySuspendBlocker.Text = "Loading"
        Me.txt_pwr_mHoldingDisplaySuspendBlocker.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(183, 321)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(74, 13)
        Me.Label72.TabIndex = 60
        Me.Label72.Text = "Holding DSB :"
        Me.ToolTip1.SetToolTip(Me.Label72, "mHoldingDisplaySuspendBlocker")
        '
        'txt_pwr_mHoldingWakeLockSuspendBlocker
        '
        Me.txt_pwr_mHoldingWakeLockSuspendBlocker.Location = New System.Drawing.Point(283, 292)
        Me.txt_pwr_mHoldingWakeLockSuspendBlocker.Name = "txt_pwr_mHoldingWakeLockSuspendBlocker"
        Me.txt_pwr_mHoldingWakeLockSuspendBlocker.ReadOnly = True
        Me.txt_pwr_mHoldingWakeLockSuspendBlocker.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mHoldingWakeLockSuspendBlocker.TabIndex = 59
        Me.txt_pwr_mHoldingWakeLockSuspendBlocker.Text = "Loading"
        Me.txt_pwr_mHoldingWakeLockSuspendBlocker.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(183, 295)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(83, 13)
        Me.Label73.TabIndex = 58
        Me.Label73.Text = "Holding WLSB :"
        Me.ToolTip1.SetToolTip(Me.Label73, "mHoldingWakeLockSuspendBlocker")
        '
        'txt_pwr_mDisplayReady
        '
        Me.txt_pwr_mDisplayReady.Location = New System.Drawing.Point(283, 266)
        Me.txt_pwr_mDisplayReady.Name = "txt_pwr_mDisplayReady"
        Me.txt_pwr_mDisplayReady.ReadOnly = True
        Me.txt_pwr_mDisplayReady.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDisplayReady.TabIndex = 57
        Me.txt_pwr_mDisplayReady.Text = "Loading"
        Me.txt_pwr_mDisplayReady.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(183, 269)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(81, 13)
        Me.Label68.TabIndex = 56
        Me.Label68.Text = "Display Ready :"
        Me.ToolTip1.SetToolTip(Me.Label68, "mDisplayReady")
        '
        'txt_pwr_mLastInteractivePowerHintTime
        '
        Me.txt_pwr_mLastInteractivePowerHintTime.Location = New System.Drawing.Point(283, 240)
        Me.txt_pwr_mLastInteractivePowerHintTime.Name = "txt_pwr_mLastInteractivePowerHintTime"
        Me.txt_pwr_mLastInteractivePowerHintTime.ReadOnly = True
        Me.txt_pwr_mLastInteractivePowerHintTime.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mLastInteractivePowerHintTime.TabIndex = 55
        Me.txt_pwr_mLastInteractivePowerHintTime.Text = "Loading"
        Me.txt_pwr_mLastInteractivePowerHintTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(183, 243)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(97, 13)
        Me.Label69.TabIndex = 54
        Me.Label69.Text = "Last Interact PHT :"
        Me.ToolTip1.SetToolTip(Me.Label69, "mLastInteractivePowerHintTime")
        '
        'txt_pwr_mLastUserActivityTimeNoChangeLights
        '
        Me.txt_pwr_mLastUserActivityTimeNoChangeLights.Location = New System.Drawing.Point(283, 58)
        Me.txt_pwr_mLastUserActivityTimeNoChangeLights.Name = "txt_pwr_mLastUserActivityTimeNoChangeLights"
        Me.txt_pwr_mLastUserActivityTimeNoChangeLights.ReadOnly = True
        Me.txt_pwr_mLastUserActivityTimeNoChangeLights.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mLastUserActivityTimeNoChangeLights.TabIndex = 53
        Me.txt_pwr_mLastUserActivityTimeNoChangeLights.Text = "Loading"
        Me.txt_pwr_mLastUserActivityTimeNoChangeLights.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_pwr_mLastUserActivityTimeNoChangeLights
        '
        Me.lbl_pwr_mLastUserActivityTimeNoChangeLights.AutoSize = True
        Me.lbl_pwr_mLastUserActivityTimeNoChangeLights.Location = New System.Drawing.Point(183, 61)
        Me.lbl_pwr_mLastUserActivityTimeNoChangeLights.Name = "lbl_pwr_mLastUserActivityTimeNoChangeLights"
        Me.lbl_pwr_mLastUserActivityTimeNoChangeLights.Size = New System.Drawing.Size(72, 13)
        Me.lbl_pwr_mLastUserActivityTimeNoChangeLights.TabIndex = 52
        Me.lbl_pwr_mLastUserActivityTimeNoChangeLights.Text = "Last UTNCL :"
        Me.ToolTip1.SetToolTip(Me.lbl_pwr_mLastUserActivityTimeNoChangeLights, "mLastUserActivityTimeNoChangeLights")
        '
        'txt_pwr_mLastUserActivityTime
        '
        Me.txt_pwr_mLastUserActivityTime.Location = New System.Drawing.Point(283, 32)
        Me.txt_pwr_mLastUserActivityTime.Name = "txt_pwr_mLastUserActivityTime"
        Me.txt_pwr_mLastUserActivityTime.ReadOnly = True
        Me.txt_pwr_mLastUserActivityTime.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mLastUserActivityTime.TabIndex = 51
        Me.txt_pwr_mLastUserActivityTime.Text = "Loading"
        Me.txt_pwr_mLastUserActivityTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(183, 35)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(94, 13)
        Me.Label71.TabIndex = 50
        Me.Label71.Text = "Last Usr ActTime :"
        Me.ToolTip1.SetToolTip(Me.Label71, "mLastUserActivityTime")
        '
        'txt_pwr_mBatteryLevelLow
        '
        Me.txt_pwr_mBatteryLevelLow.Location = New System.Drawing.Point(283, 188)
        Me.txt_pwr_mBatteryLevelLow.Name = "txt_pwr_mBatteryLevelLow"
        Me.txt_pwr_mBatteryLevelLow.ReadOnly = True
        Me.txt_pwr_mBatteryLevelLow.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mBatteryLevelLow.TabIndex = 49
        Me.txt_pwr_mBatteryLevelLow.Text = "Loading"
        Me.txt_pwr_mBatteryLevelLow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(183, 191)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(84, 13)
        Me.Label58.TabIndex = 48
        Me.Label58.Text = "Batt Level Low :"
        Me.ToolTip1.SetToolTip(Me.Label58, "mBatteryLevelLow")
        '
        'txt_pwr_mLowPowerModeEnabled
        '
        Me.txt_pwr_mLowPowerModeEnabled.Location = New System.Drawing.Point(283, 162)
        Me.txt_pwr_mLowPowerModeEnabled.Name = "txt_pwr_mLowPowerModeEnabled"
        Me.txt_pwr_mLowPowerModeEnabled.ReadOnly = True
        Me.txt_pwr_mLowPowerModeEnabled.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mLowPowerModeEnabled.TabIndex = 47
        Me.txt_pwr_mLowPowerModeEnabled.Text = "Loading"
        Me.txt_pwr_mLowPowerModeEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(183, 165)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(85, 13)
        Me.Label59.TabIndex = 46
        Me.Label59.Text = "Low Power ME :"
        Me.ToolTip1.SetToolTip(Me.Label59, "mLowPowerModeEnabled")
        '
        'txt_pwr_mLastWakeTime
        '
        Me.txt_pwr_mLastWakeTime.Location = New System.Drawing.Point(283, 214)
        Me.txt_pwr_mLastWakeTime.Name = "txt_pwr_mLastWakeTime"
        Me.txt_pwr_mLastWakeTime.ReadOnly = True
        Me.txt_pwr_mLastWakeTime.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mLastWakeTime.TabIndex = 45
        Me.txt_pwr_mLastWakeTime.Text = "Loading"
        Me.txt_pwr_mLastWakeTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(183, 217)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(91, 13)
        Me.Label60.TabIndex = 44
        Me.Label60.Text = "Last Wake Time :"
        Me.ToolTip1.SetToolTip(Me.Label60, "mLastWakeTime")
        '
        'txt_pwr_mSandmanSummoned
        '
        Me.txt_pwr_mSandmanSummoned.Location = New System.Drawing.Point(283, 136)
        Me.txt_pwr_mSandmanSummoned.Name = "txt_pwr_mSandmanSummoned"
        Me.txt_pwr_mSandmanSummoned.ReadOnly = True
        Me.txt_pwr_mSandmanSummoned.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mSandmanSummoned.TabIndex = 43
        Me.txt_pwr_mSandmanSummoned.Text = "Loading"
        Me.txt_pwr_mSandmanSummoned.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(183, 139)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(88, 13)
        Me.Label61.TabIndex = 42
        Me.Label61.Text = "Sandman Smnd :"
        Me.ToolTip1.SetToolTip(Me.Label61, "mSandmanSummoned")
        '
        'txt_pwr_mSandmanScheduled
        '
        Me.txt_pwr_mSandmanScheduled.Location = New System.Drawing.Point(283, 110)
        Me.txt_pwr_mSandmanScheduled.Name = "txt_pwr_mSandmanScheduled"
        Me.txt_pwr_mSandmanScheduled.ReadOnly = True
        Me.txt_pwr_mSandmanScheduled.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mSandmanScheduled.TabIndex = 41
        Me.txt_pwr_mSandmanScheduled.Text = "Loading"
        Me.txt_pwr_mSandmanScheduled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(183, 113)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(86, 13)
        Me.Label62.TabIndex = 40
        Me.Label62.Text = "Sandman Schd :"
        Me.ToolTip1.SetToolTip(Me.Label62, "mSandmanScheduled")
        '
        'txt_pwr_mRequestWaitForNegativeProximity
        '
        Me.txt_pwr_mRequestWaitForNegativeProximity.Location = New System.Drawing.Point(283, 84)
        Me.txt_pwr_mRequestWaitForNegativeProximity.Name = "txt_pwr_mRequestWaitForNegativeProximity"
        Me.txt_pwr_mRequestWaitForNegativeProximity.ReadOnly = True
        Me.txt_pwr_mRequestWaitForNegativeProximity.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mRequestWaitForNegativeProximity.TabIndex = 39
        Me.txt_pwr_mRequestWaitForNegativeProximity.Text = "Loading"
        Me.txt_pwr_mRequestWaitForNegativeProximity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(183, 87)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(74, 13)
        Me.Label63.TabIndex = 38
        Me.Label63.Text = "Req WFProx :"
        Me.ToolTip1.SetToolTip(Me.Label63, "mRequestWaitForNegativeProximity")
        '
        'txt_pwr_mUserActivitySummary
        '
        Me.txt_pwr_mUserActivitySummary.Location = New System.Drawing.Point(103, 344)
        Me.txt_pwr_mUserActivitySummary.Name = "txt_pwr_mUserActivitySummary"
        Me.txt_pwr_mUserActivitySummary.ReadOnly = True
        Me.txt_pwr_mUserActivitySummary.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mUserActivitySummary.TabIndex = 37
        Me.txt_pwr_mUserActivitySummary.Text = "Loading"
        Me.txt_pwr_mUserActivitySummary.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(7, 347)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(92, 13)
        Me.Label64.TabIndex = 36
        Me.Label64.Text = "Useractivity Sum :"
        Me.ToolTip1.SetToolTip(Me.Label64, "mUserActivitySummary")
        '
        'txt_pwr_mWakeLockSummary
        '
        Me.txt_pwr_mWakeLockSummary.Location = New System.Drawing.Point(103, 318)
        Me.txt_pwr_mWakeLockSummary.Name = "txt_pwr_mWakeLockSummary"
        Me.txt_pwr_mWakeLockSummary.ReadOnly = True
        Me.txt_pwr_mWakeLockSummary.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mWakeLockSummary.TabIndex = 35
        Me.txt_pwr_mWakeLockSummary.Text = "Loading"
        Me.txt_pwr_mWakeLockSummary.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(7, 321)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(90, 13)
        Me.Label65.TabIndex = 34
        Me.Label65.Text = "WakeLock Sum :"
        Me.ToolTip1.SetToolTip(Me.Label65, "mWakeLockSummary")
        '
        'txt_pwr_mHalInteractiveModeEnabled
        '
        Me.txt_pwr_mHalInteractiveModeEnabled.Location = New System.Drawing.Point(103, 292)
        Me.txt_pwr_mHalInteractiveModeEnabled.Name = "txt_pwr_mHalInteractiveModeEnabled"
        Me.txt_pwr_mHalInteractiveModeEnabled.ReadOnly = True
        Me.txt_pwr_mHalInteractiveModeEnabled.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mHalInteractiveModeEnabled.TabIndex = 33
        Me.txt_pwr_mHalInteractiveModeEnabled.Text = "Loading"
        Me.txt_pwr_mHalInteractiveModeEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(4, 295)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(90, 13)
        Me.Label66.TabIndex = 32
        Me.Label66.Text = " Hal Interact ME :"
        Me.ToolTip1.SetToolTip(Me.Label66, "mHalInteractiveModeEnabled")
        '
        'txt_pwr_mHalAutoSuspendModeEnabled
        '
        Me.txt_pwr_mHalAutoSuspendModeEnabled.Location = New System.Drawing.Point(103, 266)
        Me.txt_pwr_mHalAutoSuspendModeEnabled.Name = "txt_pwr_mHalAutoSuspendModeEnabled"
        Me.txt_pwr_mHalAutoSuspendModeEnabled.ReadOnly = True
        Me.txt_pwr_mHalAutoSuspendModeEnabled.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mHalAutoSuspendModeEnabled.TabIndex = 31
        Me.txt_pwr_mHalAutoSuspendModeEnabled.Text = "Loading"
        Me.txt_pwr_mHalAutoSuspendModeEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(7, 269)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(80, 13)
        Me.Label67.TabIndex = 30
        Me.Label67.Text = "Hal Auto SME :"
        Me.ToolTip1.SetToolTip(Me.Label67, "mHalAutoSuspendModeEnabled")
        '
        'txt_pwr_BootCompleted
        '
        Me.txt_pwr_BootCompleted.Location = New System.Drawing.Point(103, 214)
        Me.txt_pwr_BootCompleted.Name = "txt_pwr_BootCompleted"
        Me.txt_pwr_BootCompleted.ReadOnly = True
        Me.txt_pwr_BootCompleted.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_BootCompleted.TabIndex = 29
        Me.txt_pwr_BootCompleted.Text = "Loading"
        Me.txt_pwr_BootCompleted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(7, 217)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(88, 13)
        Me.Label56.TabIndex = 28
        Me.Label56.Text = "Boot Completed :"
        '
        'txt_pwr_ProximityCompleted
        '
        Me.txt_pwr_ProximityCompleted.Location = New System.Drawing.Point(103, 188)
        Me.txt_pwr_ProximityCompleted.Name = "txt_pwr_ProximityCompleted"
        Me.txt_pwr_ProximityCompleted.ReadOnly = True
        Me.txt_pwr_ProximityCompleted.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_ProximityCompleted.TabIndex = 27
        Me.txt_pwr_ProximityCompleted.Text = "Loading"
        Me.txt_pwr_ProximityCompleted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(7, 191)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(94, 13)
        Me.Label57.TabIndex = 26
        Me.Label57.Text = "Proximity Positive :"
        '
        'txt_pwr_SystemReady
        '
        Me.txt_pwr_SystemReady.Location = New System.Drawing.Point(103, 240)
        Me.txt_pwr_SystemReady.Name = "txt_pwr_SystemReady"
        Me.txt_pwr_SystemReady.ReadOnly = True
        Me.txt_pwr_SystemReady.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_SystemReady.TabIndex = 25
        Me.txt_pwr_SystemReady.Text = "Loading"
        Me.txt_pwr_SystemReady.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(7, 243)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(81, 13)
        Me.Label53.TabIndex = 24
        Me.Label53.Text = "System Ready :"
        '
        'txt_pwr_StayOn
        '
        Me.txt_pwr_StayOn.Location = New System.Drawing.Point(103, 162)
        Me.txt_pwr_StayOn.Name = "txt_pwr_StayOn"
        Me.txt_pwr_StayOn.ReadOnly = True
        Me.txt_pwr_StayOn.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_StayOn.TabIndex = 23
        Me.txt_pwr_StayOn.Text = "Loading"
        Me.txt_pwr_StayOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(7, 165)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(51, 13)
        Me.Label54.TabIndex = 22
        Me.Label54.Text = "Stay On :"
        '
        'txt_pwr_DockState
        '
        Me.txt_pwr_DockState.Location = New System.Drawing.Point(103, 136)
        Me.txt_pwr_DockState.Name = "txt_pwr_DockState"
        Me.txt_pwr_DockState.ReadOnly = True
        Me.txt_pwr_DockState.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_DockState.TabIndex = 21
        Me.txt_pwr_DockState.Text = "Loading"
        Me.txt_pwr_DockState.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(7, 139)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(67, 13)
        Me.Label55.TabIndex = 20
        Me.Label55.Text = "Dock State :"
        '
        'txt_pwr_PlugType
        '
        Me.txt_pwr_PlugType.Location = New System.Drawing.Point(103, 110)
        Me.txt_pwr_PlugType.Name = "txt_pwr_PlugType"
        Me.txt_pwr_PlugType.ReadOnly = True
        Me.txt_pwr_PlugType.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_PlugType.TabIndex = 19
        Me.txt_pwr_PlugType.Text = "Loading"
        Me.txt_pwr_PlugType.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(7, 113)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(61, 13)
        Me.Label46.TabIndex = 18
        Me.Label46.Text = "Plug Type :"
        '
        'txt_pwr_IsPowered
        '
        Me.txt_pwr_IsPowered.Location = New System.Drawing.Point(103, 84)
        Me.txt_pwr_IsPowered.Name = "txt_pwr_IsPowered"
        Me.txt_pwr_IsPowered.ReadOnly = True
        Me.txt_pwr_IsPowered.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_IsPowered.TabIndex = 17
        Me.txt_pwr_IsPowered.Text = "Loading"
        Me.txt_pwr_IsPowered.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(7, 87)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(66, 13)
        Me.Label47.TabIndex = 16
        Me.Label47.Text = "Is Powered :"
        '
        'txt_pwr_Interactive
        '
        Me.txt_pwr_Interactive.Location = New System.Drawing.Point(103, 58)
        Me.txt_pwr_Interactive.Name = "txt_pwr_Interactive"
        Me.txt_pwr_Interactive.ReadOnly = True
        Me.txt_pwr_Interactive.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_Interactive.TabIndex = 15
        Me.txt_pwr_Interactive.Text = "Loading"
        Me.txt_pwr_Interactive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(7, 61)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(63, 13)
        Me.Label48.TabIndex = 14
        Me.Label48.Text = "Interactive :"
        '
        'txt_pwr_Wakefulness
        '
        Me.txt_pwr_Wakefulness.Location = New System.Drawing.Point(103, 32)
        Me.txt_pwr_Wakefulness.Name = "txt_pwr_Wakefulness"
        Me.txt_pwr_Wakefulness.ReadOnly = True
        Me.txt_pwr_Wakefulness.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_Wakefulness.TabIndex = 13
        Me.txt_pwr_Wakefulness.Text = "Loading"
        Me.txt_pwr_Wakefulness.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(7, 35)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(75, 13)
        Me.Label51.TabIndex = 12
        Me.Label51.Text = "Wakefulness :"
        Me.ToolTip1.SetToolTip(Me.Label51, "mWakefulness")
        '
        'txt_pwr_dirty
        '
        Me.txt_pwr_dirty.Location = New System.Drawing.Point(103, 6)
        Me.txt_pwr_dirty.Name = "txt_pwr_dirty"
        Me.txt_pwr_dirty.ReadOnly = True
        Me.txt_pwr_dirty.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_dirty.TabIndex = 11
        Me.txt_pwr_dirty.Text = "Loading"
        Me.txt_pwr_dirty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(7, 9)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(34, 13)
        Me.Label52.TabIndex = 10
        Me.Label52.Text = "Dirty :"
        Me.ToolTip1.SetToolTip(Me.Label52, "mDirty")
        '
        'Tab_pwr_Sett
        '
        Me.Tab_pwr_Sett.AutoScroll = True
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mAutoLowPowerModeSnoozing)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label107)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mAutoLowPowerModeConfigured)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label108)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mLowPowerModeSetting)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label109)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDozeAfterScreenOffConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label110)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDreamsActivateOnDockSetting)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label111)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mScreenBrightnessSettingDefault)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label101)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_mScreenBrightnessSettingMaximum)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label102)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mScreenBrightnessSettingMinimum)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label103)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label104)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label105)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDozeScreenStateOverrideFromDreamManager)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label106)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mMinimumScreenOffTimeoutConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label37)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mTemporaryScreenBrightnessSettingOverride)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label75)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mUserActivityTimeoutOverrideFromWindowManager)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label76)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mScreenBrightnessOverrideFromWindowManager)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label77)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mScreenBrightnessModeSetting)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label78)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mMaximumScreenDimRatioConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.lbl)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_mMaximumScreenDimDurationConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label80)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mScreenBrightnessSetting)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label81)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mStayOnWhilePluggedInSetting)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label82)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mScreenAutoBrightnessAdjustmentSetting)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label83)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label84)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mSleepTimeoutSetting)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label85)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mScreenOffTimeoutSetting)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label86)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDreamsActivateOnSleepSetting)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label87)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDreamsEnabledSetting)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label88)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDreamsBatteryLevelDrainCutoffConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label89)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label90)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDreamsEnabledOnBatteryConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label91)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDreamsActivatedOnDockByDefaultConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label92)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label93)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDreamsActivatedOnSleepByDefaultConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label94)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDreamsEnabledByDefaultConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label95)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDreamsSupportedConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label96)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mSuspendWhenScreenOffDueToProximityConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label97)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label98)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label99)
        Me.Tab_pwr_Sett.Controls.Add(Me.txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig)
        Me.Tab_pwr_Sett.Controls.Add(Me.Label100)
        Me.Tab_pwr_Sett.Location = New System.Drawing.Point(4, 22)
        Me.Tab_pwr_Sett.Name = "Tab_pwr_Sett"
        Me.Tab_pwr_Sett.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_pwr_Sett.Size = New System.Drawing.Size(380, 275)
        Me.Tab_pwr_Sett.TabIndex = 3
        Me.Tab_pwr_Sett.Text = "Settings and Configuration"
        Me.Tab_pwr_Sett.UseVisualStyleBackColor = True
        '
        'txt_pwr_mAutoLowPowerModeSnoozing
        '
        Me.txt_pwr_mAutoLowPowerModeSnoozing.Location = New System.Drawing.Point(103, 474)
        Me.txt_pwr_mAutoLowPowerModeSnoozing.Name = "txt_pwr_mAutoLowPowerModeSnoozing"
        Me.txt_pwr_mAutoLowPowerModeSnoozing.ReadOnly = True
        Me.txt_pwr_mAutoLowPowerModeSnoozing.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mAutoLowPowerModeSnoozing.TabIndex = 139
        Me.txt_pwr_mAutoLowPowerModeSnoozing.Text = "Loading"
        Me.txt_pwr_mAutoLowPowerModeSnoozing.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(7, 477)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(85, 13)
        Me.Label107.TabIndex = 138
        Me.Label107.Text = "Low Pwr Mod S:"
        Me.ToolTip1.SetToolTip(Me.Label107, "mAutoLowPowerModeSnoozing")
        '
        'txt_pwr_mAutoLowPowerModeConfigured
        '
        Me.txt_pwr_mAutoLowPowerModeConfigured.Location = New System.Drawing.Point(103, 448)
        Me.txt_pwr_mAutoLowPowerModeConfigured.Name = "txt_pwr_mAutoLowPowerModeConfigured"
        Me.txt_pwr_mAutoLowPowerModeConfigured.ReadOnly = True
        Me.txt_pwr_mAutoLowPowerModeConfigured.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mAutoLowPowerModeConfigured.TabIndex = 137
        Me.txt_pwr_mAutoLowPowerModeConfigured.Text = "Loading"
        Me.txt_pwr_mAutoLowPowerModeConfigured.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(7, 451)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(78, 13)
        Me.Label108.TabIndex = 136
        Me.Label108.Text = "Low Pwr Mod :"
        Me.ToolTip1.SetToolTip(Me.Label108, "mAutoLowPowerModeConfigured")
        '
        'txt_pwr_mLowPowerModeSetting
        '
        Me.txt_pwr_mLowPowerModeSetting.Location = New System.Drawing.Point(103, 422)
        Me.txt_pwr_mLowPowerModeSetting.Name = "txt_pwr_mLowPowerModeSetting"
        Me.txt_pwr_mLowPowerModeSetting.ReadOnly = True
        Me.txt_pwr_mLowPowerModeSetting.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mLowPowerModeSetting.TabIndex = 135
        Me.txt_pwr_mLowPowerModeSetting.Text = "Loading"
        Me.txt_pwr_mLowPowerModeSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(7, 425)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(97, 13)
        Me.Label109.TabIndex = 134
        Me.Label109.Text = "Low Pwr Mod Set :"
        Me.ToolTip1.SetToolTip(Me.Label109, "mLowPowerModeSetting")
        '
        'txt_pwr_mDozeAfterScreenOffConfig
        '
        Me.txt_pwr_mDozeAfterScreenOffConfig.Location = New System.Drawing.Point(103, 396)
        Me.txt_pwr_mDozeAfterScreenOffConfig.Name = "txt_pwr_mDozeAfterScreenOffConfig"
        Me.txt_pwr_mDozeAfterScreenOffConfig.ReadOnly = True
        Me.txt_pwr_mDozeAfterScreenOffConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDozeAfterScreenOffConfig.TabIndex = 133
        Me.txt_pwr_mDozeAfterScreenOffConfig.Text = "Loading"
        Me.txt_pwr_mDozeAfterScreenOffConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(7, 399)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(87, 13)
        Me.Label110.TabIndex = 132
        Me.Label110.Text = "Doze Aft Sc Off :"
        Me.ToolTip1.SetToolTip(Me.Label110, "mDozeAfterScreenOffConfig")
        '
        'txt_pwr_mDreamsActivateOnDockSetting
        '
        Me.txt_pwr_mDreamsActivateOnDockSetting.Location = New System.Drawing.Point(103, 370)
        Me.txt_pwr_mDreamsActivateOnDockSetting.Name = "txt_pwr_mDreamsActivateOnDockSetting"
        Me.txt_pwr_mDreamsActivateOnDockSetting.ReadOnly = True
        Me.txt_pwr_mDreamsActivateOnDockSetting.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDreamsActivateOnDockSetting.TabIndex = 131
        Me.txt_pwr_mDreamsActivateOnDockSetting.Text = "Loading"
        Me.txt_pwr_mDreamsActivateOnDockSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(7, 373)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(94, 13)
        Me.Label111.TabIndex = 130
        Me.Label111.Text = "Dreams Act ODS :"
        Me.ToolTip1.SetToolTip(Me.Label111, "mDreamsActivateOnDockSetting")
        '
        'txt_pwr_mScreenBrightnessSettingDefault
        '
        Me.txt_pwr_mScreenBrightnessSettingDefault.Location = New System.Drawing.Point(282, 474)
        Me.txt_pwr_mScreenBrightnessSettingDefault.Name = "txt_pwr_mScreenBrightnessSettingDefault"
        Me.txt_pwr_mScreenBrightnessSettingDefault.ReadOnly = True
        Me.txt_pwr_mScreenBrightnessSettingDefault.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mScreenBrightnessSettingDefault.TabIndex = 129
        Me.txt_pwr_mScreenBrightnessSettingDefault.Text = "Loading"
        Me.txt_pwr_mScreenBrightnessSettingDefault.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(181, 477)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(101, 13)
        Me.Label101.TabIndex = 128
        Me.Label101.Text = "Scr Brightness Def :"
        Me.ToolTip1.SetToolTip(Me.Label101, "mScreenBrightnessSettingDefault")
        '
        'txt_mScreenBrightnessSettingMaximum
        '
        Me.txt_mScreenBrightnessSettingMaximum.Location = New System.Drawing.Point(282, 448)
        Me.txt_mScreenBrightnessSettingMaximum.Name = "txt_mScreenBrightnessSettingMaximum"
        Me.txt_mScreenBrightnessSettingMaximum.ReadOnly = True
        Me.txt_mScreenBrightnessSettingMaximum.Size = New System.Drawing.Size(69, 20)
        Me.txt_mScreenBrightnessSettingMaximum.TabIndex = 127
        Me.txt_mScreenBrightnessSettingMaximum.Text = "Loading"
        Me.txt_mScreenBrightnessSettingMaximum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(181, 451)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(104, 13)
        Me.Label102.TabIndex = 126
        Me.Label102.Text = "Scr Brightness Max :"
        Me.ToolTip1.SetToolTip(Me.Label102, "mScreenBrightnessSettingMaximum")
        '
        'txt_pwr_mScreenBrightnessSettingMinimum
        '
        Me.txt_pwr_mScreenBrightnessSettingMinimum.Location = New System.Drawing.Point(282, 422)
        Me.txt_pwr_mScreenBrightnessSettingMinimum.Name = "txt_pwr_mScreenBrightnessSettingMinimum"
        Me.txt_pwr_mScreenBrightnessSettingMinimum.ReadOnly = True
        Me.txt_pwr_mScreenBrightnessSettingMinimum.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mScreenBrightnessSettingMinimum.TabIndex = 125
        Me.txt_pwr_mScreenBrightnessSettingMinimum.Text = "Loading"
        Me.txt_pwr_mScreenBrightnessSettingMinimum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(181, 425)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(101, 13)
        Me.Label103.TabIndex = 124
        Me.Label103.Text = "Scr Brightness Min :"
        Me.ToolTip1.SetToolTip(Me.Label103, "mScreenBrightnessSettingMinimum")
        '
        'txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager
        '
        Me.txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager.Location = New System.Drawing.Point(282, 396)
        Me.txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager.Name = "txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager"
        Me.txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager.ReadOnly = True
        Me.txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager.TabIndex = 123
        Me.txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager.Text = "Loading"
        Me.txt_pwr_mDozeScreenBrightnessOverrideFromDreamManager.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(181, 399)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(104, 13)
        Me.Label104.TabIndex = 122
        Me.Label104.Text = "Doze Scrb SOFDM :"
        Me.ToolTip1.SetToolTip(Me.Label104, "mDozeScreenBrightnessOverrideFromDreamManager")
        '
        'txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride
        '
        Me.txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride.Location = New System.Drawing.Point(282, 344)
        Me.txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride.Name = "txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride"
        Me.txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride.ReadOnly = True
        Me.txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride.TabIndex = 121
        Me.txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride.Text = "Loading"
        Me.txt_pwr_mTemporaryScreenAutoBrightnessAdjustmentSettingOverride.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(181, 347)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(99, 13)
        Me.Label105.TabIndex = 120
        Me.Label105.Text = "Temp Scr Bright A :"
        Me.ToolTip1.SetToolTip(Me.Label105, "mTemporaryScreenAutoBrightnessAdjustmentSettingOverride")
        '
        'txt_pwr_mDozeScreenStateOverrideFromDreamManager
        '
        Me.txt_pwr_mDozeScreenStateOverrideFromDreamManager.Location = New System.Drawing.Point(282, 370)
        Me.txt_pwr_mDozeScreenStateOverrideFromDreamManager.Name = "txt_pwr_mDozeScreenStateOverrideFromDreamManager"
        Me.txt_pwr_mDozeScreenStateOverrideFromDreamManager.ReadOnly = True
        Me.txt_pwr_mDozeScreenStateOverrideFromDreamManager.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDozeScreenStateOverrideFromDreamManager.TabIndex = 119
        Me.txt_pwr_mDozeScreenStateOverrideFromDreamManager.Text = "Loading"
        Me.txt_pwr_mDozeScreenStateOverrideFromDreamManager.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(181, 373)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(98, 13)
        Me.Label106.TabIndex = 118
        Me.Label106.Text = "Doze Scr SOFDM :"
        Me.ToolTip1.SetToolTip(Me.Label106, "mDozeScreenStateOverrideFromDreamManager")
        '
        'txt_pwr_mMinimumScreenOffTimeoutConfig
        '
        Me.txt_pwr_mMinimumScreenOffTimeoutConfig.Location = New System.Drawing.Point(283, 6)
        Me.txt_pwr_mMinimumScreenOffTimeoutConfig.Name = "txt_pwr_mMinimumScreenOffTimeoutConfig"
        Me.txt_pwr_mMinimumScreenOffTimeoutConfig.ReadOnly = True
        Me.txt_pwr_mMinimumScreenOffTimeoutConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mMinimumScreenOffTimeoutConfig.TabIndex = 117
        Me.txt_pwr_mMinimumScreenOffTimeoutConfig.Text = "Loading"
        Me.txt_pwr_mMinimumScreenOffTimeoutConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(181, 9)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(104, 13)
        Me.Label37.TabIndex = 116
        Me.Label37.Text = "Min Sc Off Timeout :"
        Me.ToolTip1.SetToolTip(Me.Label37, "mMinimumScreenOffTimeoutConfig")
        '
        'txt_pwr_mTemporaryScreenBrightnessSettingOverride
        '
        Me.txt_pwr_mTemporaryScreenBrightnessSettingOverride.Location = New System.Drawing.Point(283, 318)
        Me.txt_pwr_mTemporaryScreenBrightnessSettingOverride.Name = "txt_pwr_mTemporaryScreenBrightnessSettingOverride"
        Me.txt_pwr_mTemporaryScreenBrightnessSettingOverride.ReadOnly = True
        Me.txt_pwr_mTemporaryScreenBrightnessSettingOverride.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mTemporaryScreenBrightnessSettingOverride.TabIndex = 115
        Me.txt_pwr_mTemporaryScreenBrightnessSettingOverride.Text = "Loading"
        Me.txt_pwr_mTemporaryScreenBrightnessSettingOverride.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(181, 321)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(89, 13)
        Me.Label75.TabIndex = 114
        Me.Label75.Text = "Temp Scr Bright :"
        Me.ToolTip1.SetToolTip(Me.Label75, "mTemporaryScreenBrightnessSettingOverride")
        '
        'txt_pwr_mUserActivityTimeoutOverrideFromWindowManager
        '
        Me.txt_pwr_mUserActivityTimeoutOverrideFromWindowManager.Location = New System.Drawing.Point(283, 292)
        Me.txt_pwr_mUserActivityTimeoutOverrideFromWindowManager.Name = "txt_pwr_mUserActivityTimeoutOverrideFromWindowManager"
        Me.txt_pwr_mUserActivityTimeoutOverrideFromWindowManager.ReadOnly = True
        Me.txt_pwr_mUserActivityTimeoutOverrideFromWindowManager.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mUserActivityTimeoutOverrideFromWindowManager.TabIndex = 113
        Me.txt_pwr_mUserActivityTimeoutOverrideFromWindowManager.Text = "Loading"
        Me.txt_pwr_mUserActivityTimeoutOverrideFromWindowManager.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(181, 295)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(98, 13)
        Me.Label76.TabIndex = 112
        Me.Label76.Text = "User Act TOFWM :"
        Me.ToolTip1.SetToolTip(Me.Label76, "mUserActivityTimeoutOverrideFromWindowManager")
        '
        'txt_pwr_mScreenBrightnessOverrideFromWindowManager
        '
        Me.txt_pwr_mScreenBrightnessOverrideFromWindowManager.Location = New System.Drawing.Point(283, 266)
        Me.txt_pwr_mScreenBrightnessOverrideFromWindowManager.Name = "txt_pwr_mScreenBrightnessOverrideFromWindowManager"
        Me.txt_pwr_mScreenBrightnessOverrideFromWindowManager.ReadOnly = True
        Me.txt_pwr_mScreenBrightnessOverrideFromWindowManager.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mScreenBrightnessOverrideFromWindowManager.TabIndex = 111
        Me.txt_pwr_mScreenBrightnessOverrideFromWindowManager.Text = "Loading"
        Me.txt_pwr_mScreenBrightnessOverrideFromWindowManager.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(181, 269)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(96, 13)
        Me.Label77.TabIndex = 110
        Me.Label77.Text = "Scr Bright OFWM :"
        Me.ToolTip1.SetToolTip(Me.Label77, "mScreenBrightnessOverrideFromWindowManager")
        '
        'txt_pwr_mScreenBrightnessModeSetting
        '
        Me.txt_pwr_mScreenBrightnessModeSetting.Location = New System.Drawing.Point(283, 240)
        Me.txt_pwr_mScreenBrightnessModeSetting.Name = "txt_pwr_mScreenBrightnessModeSetting"
        Me.txt_pwr_mScreenBrightnessModeSetting.ReadOnly = True
        Me.txt_pwr_mScreenBrightnessModeSetting.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mScreenBrightnessModeSetting.TabIndex = 109
        Me.txt_pwr_mScreenBrightnessModeSetting.Text = "Loading"
        Me.txt_pwr_mScreenBrightnessModeSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(181, 243)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(105, 13)
        Me.Label78.TabIndex = 108
        Me.Label78.Text = "Scr Brightness Mod :"
        Me.ToolTip1.SetToolTip(Me.Label78, "mScreenBrightnessModeSetting")
        '
        'txt_pwr_mMaximumScreenDimRatioConfig
        '
        Me.txt_pwr_mMaximumScreenDimRatioConfig.Location = New System.Drawing.Point(283, 58)
        Me.txt_pwr_mMaximumScreenDimRatioConfig.Name = "txt_pwr_mMaximumScreenDimRatioConfig"
        Me.txt_pwr_mMaximumScreenDimRatioConfig.ReadOnly = True
        Me.txt_pwr_mMaximumScreenDimRatioConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mMaximumScreenDimRatioConfig.TabIndex = 107
        Me.txt_pwr_mMaximumScreenDimRatioConfig.Text = "Loading"
        Me.txt_pwr_mMaximumScreenDimRatioConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl
        '
        Me.lbl.AutoSize = True
        Me.lbl.Location = New System.Drawing.Point(181, 61)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(85, 13)
        Me.lbl.TabIndex = 106
        Me.lbl.Text = "MaxSc Dim RC :"
        Me.ToolTip1.SetToolTip(Me.lbl, "mMaximumScreenDimRatioConfig")
        '
        'txt_mMaximumScreenDimDurationConfig
        '
        Me.txt_mMaximumScreenDimDurationConfig.Location = New System.Drawing.Point(283, 32)
        Me.txt_mMaximumScreenDimDurationConfig.Name = "txt_mMaximumScreenDimDurationConfig"
        Me.txt_mMaximumScreenDimDurationConfig.ReadOnly = True
        Me.txt_mMaximumScreenDimDurationConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_mMaximumScreenDimDurationConfig.TabIndex = 105
        Me.txt_mMaximumScreenDimDurationConfig.Text = "Loading"
        Me.txt_mMaximumScreenDimDurationConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(181, 35)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(95, 13)
        Me.Label80.TabIndex = 104
        Me.Label80.Text = "Max Sc Dim Conf :"
        Me.ToolTip1.SetToolTip(Me.Label80, "mMaximumScreenDimDurationConfig")
        '
        'txt_pwr_mScreenBrightnessSetting
        '
        Me.txt_pwr_mScreenBrightnessSetting.Location = New System.Drawing.Point(283, 188)
        Me.txt_pwr_mScreenBrightnessSetting.Name = "txt_pwr_mScreenBrightnessSetting"
        Me.txt_pwr_mScreenBrightnessSetting.ReadOnly = True
        Me.txt_pwr_mScreenBrightnessSetting.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mScreenBrightnessSetting.TabIndex = 103
        Me.txt_pwr_mScreenBrightnessSetting.Text = "Loading"
        Me.txt_pwr_mScreenBrightnessSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(181, 191)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(81, 13)
        Me.Label81.TabIndex = 102
        Me.Label81.Text = "Scr Brightness :"
        Me.ToolTip1.SetToolTip(Me.Label81, "mScreenBrightnessSetting")
        '
        'txt_pwr_mStayOnWhilePluggedInSetting
        '
        Me.txt_pwr_mStayOnWhilePluggedInSetting.Location = New System.Drawing.Point(283, 162)
        Me.txt_pwr_mStayOnWhilePluggedInSetting.Name = "txt_pwr_mStayOnWhilePluggedInSetting"
        Me.txt_pwr_mStayOnWhilePluggedInSetting.ReadOnly = True
        Me.txt_pwr_mStayOnWhilePluggedInSetting.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mStayOnWhilePluggedInSetting.TabIndex = 101
        Me.txt_pwr_mStayOnWhilePluggedInSetting.Text = "Loading"
        Me.txt_pwr_mStayOnWhilePluggedInSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(181, 165)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(72, 13)
        Me.Label82.TabIndex = 100
        Me.Label82.Text = "StayOn WPI :"
        Me.ToolTip1.SetToolTip(Me.Label82, "mStayOnWhilePluggedInSetting")
        '
        'txt_pwr_mScreenAutoBrightnessAdjustmentSetting
        '
        Me.txt_pwr_mScreenAutoBrightnessAdjustmentSetting.Location = New System.Drawing.Point(283, 214)
        Me.txt_pwr_mScreenAutoBrightnessAdjustmentSetting.Name = "txt_pwr_mScreenAutoBrightnessAdjustmentSetting"
        Me.txt_pwr_mScreenAutoBrightnessAdjustmentSetting.ReadOnly = True
        Me.txt_pwr_mScreenAutoBrightnessAdjustmentSetting.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mScreenAutoBrightnessAdjustmentSetting.TabIndex = 99
        Me.txt_pwr_mScreenAutoBrightnessAdjustmentSetting.Text = "Loading"
        Me.txt_pwr_mScreenAutoBrightnessAdjustmentSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(181, 217)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(84, 13)
        Me.Label83.TabIndex = 98
        Me.Label83.Text = "Scr Auto Bright :"
        Me.ToolTip1.SetToolTip(Me.Label83, "mScreenAutoBrightnessAdjustmentSetting")
        '
        'txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin
        '
        Me.txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin.Location = New System.Drawing.Point(283, 136)
        Me.txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin.Name = "txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin"
        Me.txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin.ReadOnly = True
        Me.txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin.TabIndex = 97
        Me.txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin.Text = "Loading"
        Me.txt_pwr_mMaximumScreenOffTimeoutFromDeviceAdmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(181, 139)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(79, 13)
        Me.Label84.TabIndex = 96
        Me.Label84.Text = "Max SOTFDA :"
        Me.ToolTip1.SetToolTip(Me.Label84, "mMaximumScreenOffTimeoutFromDeviceAdmin")
        '
        'txt_pwr_mSleepTimeoutSetting
        '
        Me.txt_pwr_mSleepTimeoutSetting.Location = New System.Drawing.Point(283, 110)
        Me.txt_pwr_mSleepTimeoutSetting.Name = "txt_pwr_mSleepTimeoutSetting"
        Me.txt_pwr_mSleepTimeoutSetting.ReadOnly = True
        Me.txt_pwr_mSleepTimeoutSetting.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mSleepTimeoutSetting.TabIndex = 95
        Me.txt_pwr_mSleepTimeoutSetting.Text = "Loading"
        Me.txt_pwr_mSleepTimeoutSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(181, 113)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(81, 13)
        Me.Label85.TabIndex = 94
        Me.Label85.Text = "Sleep Timeout :"
        Me.ToolTip1.SetToolTip(Me.Label85, "mSleepTimeoutSetting")
        '
        'txt_pwr_mScreenOffTimeoutSetting
        '
        Me.txt_pwr_mScreenOffTimeoutSetting.Location = New System.Drawing.Point(283, 84)
        Me.txt_pwr_mScreenOffTimeoutSetting.Name = "txt_pwr_mScreenOffTimeoutSetting"
        Me.txt_pwr_mScreenOffTimeoutSetting.ReadOnly = True
        Me.txt_pwr_mScreenOffTimeoutSetting.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mScreenOffTimeoutSetting.TabIndex = 93
        Me.txt_pwr_mScreenOffTimeoutSetting.Text = "Loading"
        Me.txt_pwr_mScreenOffTimeoutSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(181, 87)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(105, 13)
        Me.Label86.TabIndex = 92
        Me.Label86.Text = "Screen Off Timeout :"
        Me.ToolTip1.SetToolTip(Me.Label86, "mScreenOffTimeoutSetting")
        '
        'txt_pwr_mDreamsActivateOnSleepSetting
        '
        Me.txt_pwr_mDreamsActivateOnSleepSetting.Location = New System.Drawing.Point(103, 344)
        Me.txt_pwr_mDreamsActivateOnSleepSetting.Name = "txt_pwr_mDreamsActivateOnSleepSetting"
        Me.txt_pwr_mDreamsActivateOnSleepSetting.ReadOnly = True
        Me.txt_pwr_mDreamsActivateOnSleepSetting.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDreamsActivateOnSleepSetting.TabIndex = 91
        Me.txt_pwr_mDreamsActivateOnSleepSetting.Text = "Loading"
        Me.txt_pwr_mDreamsActivateOnSleepSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(7, 347)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(93, 13)
        Me.Label87.TabIndex = 90
        Me.Label87.Text = "Dreams Act OSS :"
        Me.ToolTip1.SetToolTip(Me.Label87, "mDreamsActivateOnSleepSetting")
        '
        'txt_pwr_mDreamsEnabledSetting
        '
        Me.txt_pwr_mDreamsEnabledSetting.Location = New System.Drawing.Point(103, 318)
        Me.txt_pwr_mDreamsEnabledSetting.Name = "txt_pwr_mDreamsEnabledSetting"
        Me.txt_pwr_mDreamsEnabledSetting.ReadOnly = True
        Me.txt_pwr_mDreamsEnabledSetting.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDreamsEnabledSetting.TabIndex = 89
        Me.txt_pwr_mDreamsEnabledSetting.Text = "Loading"
        Me.txt_pwr_mDreamsEnabledSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(7, 321)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(91, 13)
        Me.Label88.TabIndex = 88
        Me.Label88.Text = "Dreams Enabled :"
        Me.ToolTip1.SetToolTip(Me.Label88, "mDreamsEnabledSetting")
        '
        'txt_pwr_mDreamsBatteryLevelDrainCutoffConfig
        '
        Me.txt_pwr_mDreamsBatteryLevelDrainCutoffConfig.Location = New System.Drawing.Point(103, 292)
        Me.txt_pwr_mDreamsBatteryLevelDrainCutoffConfig.Name = "txt_pwr_mDreamsBatteryLevelDrainCutoffConfig"
        Me.txt_pwr_mDreamsBatteryLevelDrainCutoffConfig.ReadOnly = True
        Me.txt_pwr_mDreamsBatteryLevelDrainCutoffConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDreamsBatteryLevelDrainCutoffConfig.TabIndex = 87
        Me.txt_pwr_mDreamsBatteryLevelDrainCutoffConfig.Text = "Loading"
        Me.txt_pwr_mDreamsBatteryLevelDrainCutoffConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(7, 295)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(87, 13)
        Me.Label89.TabIndex = 86
        Me.Label89.Text = "Dreams BLDCC :"
        Me.ToolTip1.SetToolTip(Me.Label89, "mDreamsBatteryLevelDrainCutoffConfig")
        '
        'txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig
        '
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig.Location = New System.Drawing.Point(103, 266)
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig.Name = "txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig"
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig.ReadOnly = True
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig.TabIndex = 85
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig.Text = "Loading"
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenNotPoweredConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(7, 269)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(92, 13)
        Me.Label90.TabIndex = 84
        Me.Label90.Text = "Dreams BWNPC :"
        Me.ToolTip1.SetToolTip(Me.Label90, "mDreamsBatteryLevelMinimumWhenNotPoweredConfig")
        '
        'txt_pwr_mDreamsEnabledOnBatteryConfig
        '
        Me.txt_pwr_mDreamsEnabledOnBatteryConfig.Location = New System.Drawing.Point(103, 214)
        Me.txt_pwr_mDreamsEnabledOnBatteryConfig.Name = "txt_pwr_mDreamsEnabledOnBatteryConfig"
        Me.txt_pwr_mDreamsEnabledOnBatteryConfig.ReadOnly = True
        Me.txt_pwr_mDreamsEnabledOnBatteryConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDreamsEnabledOnBatteryConfig.TabIndex = 83
        Me.txt_pwr_mDreamsEnabledOnBatteryConfig.Text = "Loading"
        Me.txt_pwr_mDreamsEnabledOnBatteryConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(7, 217)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(90, 13)
        Me.Label91.TabIndex = 82
        Me.Label91.Text = "Dreams En OBC :"
        Me.ToolTip1.SetToolTip(Me.Label91, "mDreamsEnabledOnBatteryConfig")
        '
        'txt_pwr_mDreamsActivatedOnDockByDefaultConfig
        '
        Me.txt_pwr_mDreamsActivatedOnDockByDefaultConfig.Location = New System.Drawing.Point(103, 188)
        Me.txt_pwr_mDreamsActivatedOnDockByDefaultConfig.Name = "txt_pwr_mDreamsActivatedOnDockByDefaultConfig"
        Me.txt_pwr_mDreamsActivatedOnDockByDefaultConfig.ReadOnly = True
        Me.txt_pwr_mDreamsActivatedOnDockByDefaultConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDreamsActivatedOnDockByDefaultConfig.TabIndex = 81
        Me.txt_pwr_mDreamsActivatedOnDockByDefaultConfig.Text = "Loading"
        Me.txt_pwr_mDreamsActivatedOnDockByDefaultConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(7, 191)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(97, 13)
        Me.Label92.TabIndex = 80
        Me.Label92.Text = "Dreams AODBDC :"
        Me.ToolTip1.SetToolTip(Me.Label92, "mDreamsActivatedOnDockByDefaultConfig")
        '
        'txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig
        '
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig.Location = New System.Drawing.Point(103, 240)
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig.Name = "txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig"
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig.ReadOnly = True
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig.TabIndex = 79
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig.Text = "Loading"
        Me.txt_pwr_mDreamsBatteryLevelMinimumWhenPoweredConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(7, 243)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(99, 13)
        Me.Label93.TabIndex = 78
        Me.Label93.Text = "Dreams BLMWPC :"
        Me.ToolTip1.SetToolTip(Me.Label93, "mDreamsBatteryLevelMinimumWhenPoweredConfig")
        '
        'txt_pwr_mDreamsActivatedOnSleepByDefaultConfig
        '
        Me.txt_pwr_mDreamsActivatedOnSleepByDefaultConfig.Location = New System.Drawing.Point(103, 162)
        Me.txt_pwr_mDreamsActivatedOnSleepByDefaultConfig.Name = "txt_pwr_mDreamsActivatedOnSleepByDefaultConfig"
        Me.txt_pwr_mDreamsActivatedOnSleepByDefaultConfig.ReadOnly = True
        Me.txt_pwr_mDreamsActivatedOnSleepByDefaultConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDreamsActivatedOnSleepByDefaultConfig.TabIndex = 77
        Me.txt_pwr_mDreamsActivatedOnSleepByDefaultConfig.Text = "Loading"
        Me.txt_pwr_mDreamsActivatedOnSleepByDefaultConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(7, 165)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(96, 13)
        Me.Label94.TabIndex = 76
        Me.Label94.Text = "Dreams AOSBDC :"
        Me.ToolTip1.SetToolTip(Me.Label94, "mDreamsActivatedOnSleepByDefaultConfig")
        '
        'txt_pwr_mDreamsEnabledByDefaultConfig
        '
        Me.txt_pwr_mDreamsEnabledByDefaultConfig.Location = New System.Drawing.Point(103, 136)
        Me.txt_pwr_mDreamsEnabledByDefaultConfig.Name = "txt_pwr_mDreamsEnabledByDefaultConfig"
        Me.txt_pwr_mDreamsEnabledByDefaultConfig.ReadOnly = True
        Me.txt_pwr_mDreamsEnabledByDefaultConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDreamsEnabledByDefaultConfig.TabIndex = 75
        Me.txt_pwr_mDreamsEnabledByDefaultConfig.Text = "Loading"
        Me.txt_pwr_mDreamsEnabledByDefaultConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(7, 139)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(81, 13)
        Me.Label95.TabIndex = 74
        Me.Label95.Text = "Dreams EBDC :"
        Me.ToolTip1.SetToolTip(Me.Label95, "mDreamsEnabledByDefaultConfig")
        '
        'txt_pwr_mDreamsSupportedConfig
        '
        Me.txt_pwr_mDreamsSupportedConfig.Location = New System.Drawing.Point(103, 110)
        Me.txt_pwr_mDreamsSupportedConfig.Name = "txt_pwr_mDreamsSupportedConfig"
        Me.txt_pwr_mDreamsSupportedConfig.ReadOnly = True
        Me.txt_pwr_mDreamsSupportedConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDreamsSupportedConfig.TabIndex = 73
        Me.txt_pwr_mDreamsSupportedConfig.Text = "Loading"
        Me.txt_pwr_mDreamsSupportedConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(7, 113)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(93, 13)
        Me.Label96.TabIndex = 72
        Me.Label96.Text = "Dreams Spt Conf :"
        Me.ToolTip1.SetToolTip(Me.Label96, "mDreamsSupportedConfig")
        '
        'txt_pwr_mSuspendWhenScreenOffDueToProximityConfig
        '
        Me.txt_pwr_mSuspendWhenScreenOffDueToProximityConfig.Location = New System.Drawing.Point(103, 84)
        Me.txt_pwr_mSuspendWhenScreenOffDueToProximityConfig.Name = "txt_pwr_mSuspendWhenScreenOffDueToProximityConfig"
        Me.txt_pwr_mSuspendWhenScreenOffDueToProximityConfig.ReadOnly = True
        Me.txt_pwr_mSuspendWhenScreenOffDueToProximityConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mSuspendWhenScreenOffDueToProximityConfig.TabIndex = 71
        Me.txt_pwr_mSuspendWhenScreenOffDueToProximityConfig.Text = "Loading"
        Me.txt_pwr_mSuspendWhenScreenOffDueToProximityConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(7, 87)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(84, 13)
        Me.Label97.TabIndex = 70
        Me.Label97.Text = "Susp SODTPC :"
        Me.ToolTip1.SetToolTip(Me.Label97, "mSuspendWhenScreenOffDueToProximityConfig")
        '
        'txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig
        '
        Me.txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig.Location = New System.Drawing.Point(103, 58)
        Me.txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig.Name = "txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig"
        Me.txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig.ReadOnly = True
        Me.txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig.TabIndex = 69
        Me.txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig.Text = "Loading"
        Me.txt_pwr_mWakeUpWhenPluggedOrUnpluggedConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(7, 61)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(94, 13)
        Me.Label98.TabIndex = 68
        Me.Label98.Text = "Wake UWPOUC :"
        Me.ToolTip1.SetToolTip(Me.Label98, "mWakeUpWhenPluggedOrUnpluggedConfig")
        '
        'txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig
        '
        Me.txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig.Location = New System.Drawing.Point(103, 32)
        Me.txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig.Name = "txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig"
        Me.txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig.ReadOnly = True
        Me.txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig.TabIndex = 67
        Me.txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig.Text = "Loading"
        Me.txt_pwr_mDecoupleHalInteractiveModeFromDisplayConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(7, 35)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(77, 13)
        Me.Label99.TabIndex = 66
        Me.Label99.Text = "Dec HIMFDC :"
        Me.ToolTip1.SetToolTip(Me.Label99, "mDecoupleHalInteractiveModeFromDisplayConfig")
        '
        'txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig
        '
        Me.txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig.Location = New System.Drawing.Point(103, 6)
        Me.txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig.Name = "txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig"
        Me.txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig.ReadOnly = True
        Me.txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig.Size = New System.Drawing.Size(69, 20)
        Me.txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig.TabIndex = 65
        Me.txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig.Text = "Loading"
        Me.txt_pwr_mDecoupleHalAutoSuspendModeFromDisplayConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(7, 9)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(91, 13)
        Me.Label100.TabIndex = 64
        Me.Label100.Text = "Dec HASMFDCf :"
        Me.ToolTip1.SetToolTip(Me.Label100, "mDecoupleHalAutoSuspendModeFromDisplayConfig")
        '
        'Tab_Gfx
        '
        Me.Tab_Gfx.Controls.Add(Me.Label50)
        Me.Tab_Gfx.Controls.Add(Me.txt_gfxdumpinfo)
        Me.Tab_Gfx.Controls.Add(Me.Label49)
        Me.Tab_Gfx.Controls.Add(Me.cobo_packageactive)
        Me.Tab_Gfx.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Gfx.Name = "Tab_Gfx"
        Me.Tab_Gfx.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Gfx.Size = New System.Drawing.Size(404, 321)
        Me.Tab_Gfx.TabIndex = 2
        Me.Tab_Gfx.Text = "Gfx Info"
        Me.Tab_Gfx.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(7, 62)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(81, 13)
        Me.Label50.TabIndex = 3
        Me.Label50.Text = "Gfx Dump Info :"
        '
        'txt_gfxdumpinfo
        '
        Me.txt_gfxdumpinfo.Location = New System.Drawing.Point(10, 78)
        Me.txt_gfxdumpinfo.Multiline = True
        Me.txt_gfxdumpinfo.Name = "txt_gfxdumpinfo"
        Me.txt_gfxdumpinfo.ReadOnly = True
        Me.txt_gfxdumpinfo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_gfxdumpinfo.Size = New System.Drawing.Size(388, 230)
        Me.txt_gfxdumpinfo.TabIndex = 2
        Me.txt_gfxdumpinfo.WordWrap = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 12)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(75, 13)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Package List :"
        '
        'cobo_packageactive
        '
        Me.cobo_packageactive.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobo_packageactive.FormattingEnabled = True
        Me.cobo_packageactive.Location = New System.Drawing.Point(10, 28)
        Me.cobo_packageactive.Name = "cobo_packageactive"
        Me.cobo_packageactive.Size = New System.Drawing.Size(388, 21)
        Me.cobo_packageactive.Sorted = True
        Me.cobo_packageactive.TabIndex = 0
        '
        'Tab_BatteryInfo
        '
        Me.Tab_BatteryInfo.Controls.Add(Me.GroupBox2)
        Me.Tab_BatteryInfo.Controls.Add(Me.GroupBox1)
        Me.Tab_BatteryInfo.Controls.Add(Me.txt_batt_temperature)
        Me.Tab_BatteryInfo.Controls.Add(Me.Label43)
        Me.Tab_BatteryInfo.Controls.Add(Me.txt_batt_tech)
        Me.Tab_BatteryInfo.Controls.Add(Me.Label32)
        Me.Tab_BatteryInfo.Controls.Add(Me.txt_batt_voltage)
        Me.Tab_BatteryInfo.Controls.Add(Me.Label41)
        Me.Tab_BatteryInfo.Controls.Add(Me.txt_batt_scale)
        Me.Tab_BatteryInfo.Controls.Add(Me.Label42)
        Me.Tab_BatteryInfo.Controls.Add(Me.txt_batt_level)
        Me.Tab_BatteryInfo.Controls.Add(Me.Label38)
        Me.Tab_BatteryInfo.Controls.Add(Me.txt_batt_present)
        Me.Tab_BatteryInfo.Controls.Add(Me.Label39)
        Me.Tab_BatteryInfo.Controls.Add(Me.txt_batt_health)
        Me.Tab_BatteryInfo.Controls.Add(Me.Label40)
        Me.Tab_BatteryInfo.Controls.Add(Me.txt_batt_status)
        Me.Tab_BatteryInfo.Controls.Add(Me.Label33)
        Me.Tab_BatteryInfo.Controls.Add(Me.txt_batt_Wirelesspowered)
        Me.Tab_BatteryInfo.Controls.Add(Me.Label34)
        Me.Tab_BatteryInfo.Controls.Add(Me.txt_batt_USBPowered)
        Me.Tab_BatteryInfo.Controls.Add(Me.Label35)
        Me.Tab_BatteryInfo.Controls.Add(Me.txt_batt_ACPowered)
        Me.Tab_BatteryInfo.Controls.Add(Me.Label36)
        Me.Tab_BatteryInfo.Location = New System.Drawing.Point(4, 22)
        Me.Tab_BatteryInfo.Name = "Tab_BatteryInfo"
        Me.Tab_BatteryInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_BatteryInfo.Size = New System.Drawing.Size(404, 321)
        Me.Tab_BatteryInfo.TabIndex = 1
        Me.Tab_BatteryInfo.Text = "Battery Info"
        Me.Tab_BatteryInfo.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Location = New System.Drawing.Point(188, 125)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(210, 116)
        Me.GroupBox2.TabIndex = 33
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Health Code"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(7, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(133, 97)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "1 = Unknown" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = Good" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 = Overheat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4 = Dead" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5 = Over" &
    " Voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6 = Unspecified Failure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7 = Cold"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Location = New System.Drawing.Point(188, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(210, 116)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Status Code"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(7, 20)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(133, 82)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "1 = Unknown" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = Charging" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 = Discharging" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4 = Not Charging" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5 = Full"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_batt_temperature
        '
        Me.txt_batt_temperature.Location = New System.Drawing.Point(113, 241)
        Me.txt_batt_temperature.Name = "txt_batt_temperature"
        Me.txt_batt_temperature.ReadOnly = True
        Me.txt_batt_temperature.Size = New System.Drawing.Size(69, 20)
        Me.txt_batt_temperature.TabIndex = 31
        Me.txt_batt_temperature.Text = "Loading"
        Me.txt_batt_temperature.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(8, 244)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(73, 13)
        Me.Label43.TabIndex = 30
        Me.Label43.Text = "Temperature :"
        '
        'txt_batt_tech
        '
        Me.txt_batt_tech.Location = New System.Drawing.Point(113, 267)
        Me.txt_batt_tech.Name = "txt_batt_tech"
        Me.txt_batt_tech.ReadOnly = True
        Me.txt_batt_tech.Size = New System.Drawing.Size(69, 20)
        Me.txt_batt_tech.TabIndex = 29
        Me.txt_batt_tech.Text = "Loading"
        Me.txt_batt_tech.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 270)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(69, 13)
        Me.Label32.TabIndex = 28
        Me.Label32.Text = "Technology :"
        '
        'txt_batt_voltage
        '
        Me.txt_batt_voltage.Location = New System.Drawing.Point(113, 215)
        Me.txt_batt_voltage.Name = "txt_batt_voltage"
        Me.txt_batt_voltage.ReadOnly = True
        Me.txt_batt_voltage.Size = New System.Drawing.Size(69, 20)
        Me.txt_batt_voltage.TabIndex = 27
        Me.txt_batt_voltage.Text = "Loading"
        Me.txt_batt_voltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(8, 218)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(49, 13)
        Me.Label41.TabIndex = 26
        Me.Label41.Text = "Voltage :"
        '
        'txt_batt_scale
        '
        Me.txt_batt_scale.Location = New System.Drawing.Point(113, 189)
        Me.txt_batt_scale.Name = "txt_batt_scale"
        Me.txt_batt_scale.ReadOnly = True
        Me.txt_batt_scale.Size = New System.Drawing.Size(69, 20)
        Me.txt_batt_scale.TabIndex = 25
        Me.txt_batt_scale.Text = "Loading"
        Me.txt_batt_scale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(8, 192)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(40, 13)
        Me.Label42.TabIndex = 24
        Me.Label42.Text = "Scale :"
        '
        'txt_batt_level
        '
        Me.txt_batt_level.Location = New System.Drawing.Point(113, 163)
        Me.txt_batt_level.Name = "txt_batt_level"
        Me.txt_batt_level.ReadOnly = True
        Me.txt_batt_level.Size = New System.Drawing.Size(69, 20)
        Me.txt_batt_level.TabIndex = 23
        Me.txt_batt_level.Text = "Loading"
        Me.txt_batt_level.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(8, 166)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(91, 13)
        Me.Label38.TabIndex = 22
        Me.Label38.Text = "Level / Capacity :"
        '
        'txt_batt_present
        '
        Me.txt_batt_present.Location = New System.Drawing.Point(113, 137)
        Me.txt_batt_present.Name = "txt_batt_present"
        Me.txt_batt_present.ReadOnly = True
        Me.txt_batt_present.Size = New System.Drawing.Size(69, 20)
        Me.txt_batt_present.TabIndex = 21
        Me.txt_batt_present.Text = "Loading"
        Me.txt_batt_present.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(8, 140)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(49, 13)
        Me.Label39.TabIndex = 20
        Me.Label39.Text = "Present :"
        '
        'txt_batt_health
        '
        Me.txt_batt_health.Location = New System.Drawing.Point(113, 111)
        Me.txt_batt_health.Name = "txt_batt_health"
        Me.txt_batt_health.ReadOnly = True
        Me.txt_batt_health.Size = New System.Drawing.Size(69, 20)
        Me.txt_batt_health.TabIndex = 19
        Me.txt_batt_health.Text = "Loading"
        Me.txt_batt_health.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(8, 114)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(44, 13)
        Me.Label40.TabIndex = 18
        Me.Label40.Text = "Health :"
        '
        'txt_batt_status
        '
        Me.txt_batt_status.Location = New System.Drawing.Point(113, 85)
        Me.txt_batt_status.Name = "txt_batt_status"
        Me.txt_batt_status.ReadOnly = True
        Me.txt_batt_status.Size = New System.Drawing.Size(69, 20)
        Me.txt_batt_status.TabIndex = 17
        Me.txt_batt_status.Text = "Loading"
        Me.txt_batt_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(8, 88)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(43, 13)
        Me.Label33.TabIndex = 16
        Me.Label33.Text = "Status :"
        '
        'txt_batt_Wirelesspowered
        '
        Me.txt_batt_Wirelesspowered.Location = New System.Drawing.Point(113, 59)
        Me.txt_batt_Wirelesspowered.Name = "txt_batt_Wirelesspowered"
        Me.txt_batt_Wirelesspowered.ReadOnly = True
        Me.txt_batt_Wirelesspowered.Size = New System.Drawing.Size(69, 20)
        Me.txt_batt_Wirelesspowered.TabIndex = 15
        Me.txt_batt_Wirelesspowered.Text = "Loading"
        Me.txt_batt_Wirelesspowered.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 62)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(98, 13)
        Me.Label34.TabIndex = 14
        Me.Label34.Text = "Wireless Powered :"
        '
        'txt_batt_USBPowered
        '
        Me.txt_batt_USBPowered.Location = New System.Drawing.Point(113, 33)
        Me.txt_batt_USBPowered.Name = "txt_batt_USBPowered"
        Me.txt_batt_USBPowered.ReadOnly = True
        Me.txt_batt_USBPowered.Size = New System.Drawing.Size(69, 20)
        Me.txt_batt_USBPowered.TabIndex = 13
        Me.txt_batt_USBPowered.Text = "Loading"
        Me.txt_batt_USBPowered.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(8, 36)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(80, 13)
        Me.Label35.TabIndex = 12
        Me.Label35.Text = "USB Powered :"
        '
        'txt_batt_ACPowered
        '
        Me.txt_batt_ACPowered.Location = New System.Drawing.Point(113, 7)
        Me.txt_batt_ACPowered.Name = "txt_batt_ACPowered"
        Me.txt_batt_ACPowered.ReadOnly = True
        Me.txt_batt_ACPowered.Size = New System.Drawing.Size(69, 20)
        Me.txt_batt_ACPowered.TabIndex = 11
        Me.txt_batt_ACPowered.Text = "Loading"
        Me.txt_batt_ACPowered.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(8, 10)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 13)
        Me.Label36.TabIndex = 10
        Me.Label36.Text = "AC Powered :"
        '
        'Tab_AccountInfo
        '
        Me.Tab_AccountInfo.Controls.Add(Me.Dgv_Account)
        Me.Tab_AccountInfo.Location = New System.Drawing.Point(4, 22)
        Me.Tab_AccountInfo.Name = "Tab_AccountInfo"
        Me.Tab_AccountInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_AccountInfo.Size = New System.Drawing.Size(404, 321)
        Me.Tab_AccountInfo.TabIndex = 5
        Me.Tab_AccountInfo.Text = "Account Info"
        Me.Tab_AccountInfo.UseVisualStyleBackColor = True
        '
        'Dgv_Account
        '
        Me.Dgv_Account.AllowUserToAddRows = False
        Me.Dgv_Account.AllowUserToDeleteRows = False
        Me.Dgv_Account.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Dgv_Account.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Account.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_AccountName, Me.col_PkgType})
        Me.Dgv_Account.Location = New System.Drawing.Point(7, 7)
        Me.Dgv_Account.MultiSelect = False
        Me.Dgv_Account.Name = "Dgv_Account"
        Me.Dgv_Account.ReadOnly = True
        Me.Dgv_Account.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Account.Size = New System.Drawing.Size(391, 308)
        Me.Dgv_Account.TabIndex = 0
        '
        'col_AccountName
        '
        Me.col_AccountName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.col_AccountName.HeaderText = "Account Name"
        Me.col_AccountName.Name = "col_AccountName"
        Me.col_AccountName.ReadOnly = True
        '
        'col_PkgType
        '
        Me.col_PkgType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.col_PkgType.HeaderText = "Account Type"
        Me.col_PkgType.Name = "col_PkgType"
        Me.col_PkgType.ReadOnly = True
        '
        'btn_refresh
        '
        Me.btn_refresh.Location = New System.Drawing.Point(350, 366)
        Me.btn_refresh.Name = "btn_refresh"
        Me.btn_refresh.Size = New System.Drawing.Size(75, 26)
        Me.btn_refresh.TabIndex = 1
        Me.btn_refresh.Text = "Refresh"
        Me.btn_refresh.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Real Name :"
        '
        'frm_DeviceInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(437, 398)
        Me.Controls.Add(Me.btn_refresh)
        Me.Controls.Add(Me.Tab_DevInfo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_DeviceInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Device Info"
        Me.Tab_DevInfo.ResumeLayout(False)
        Me.Tab_DeviceInfo_Overview.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Tab_Overview.ResumeLayout(False)
        Me.Tab_Overview.PerformLayout()
        Me.Tab_Features.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Tab_MemInfo.ResumeLayout(False)
        Me.Tab_MemInfo.PerformLayout()
        Me.Tab_PowerInfo.ResumeLayout(False)
        Me.Tab_Pwr.ResumeLayout(False)
        Me.Tab_PowerMgrState.ResumeLayout(False)
        Me.Tab_PowerMgrState.PerformLayout()
        Me.Tab_pwr_Sett.ResumeLayout(False)
        Me.Tab_pwr_Sett.PerformLayout()
        Me.Tab_Gfx.ResumeLayout(False)
        Me.Tab_Gfx.PerformLayout()
        Me.Tab_BatteryInfo.ResumeLayout(False)
        Me.Tab_BatteryInfo.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Tab_AccountInfo.ResumeLayout(False)
        CType(Me.Dgv_Account, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
