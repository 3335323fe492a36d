<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.tabControl1 = New System.Windows.Forms.TabControl()
        Me.tabPage1 = New System.Windows.Forms.TabPage()
        Me.tabPage2 = New System.Windows.Forms.TabPage()
        Me.tabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.INITIALIZE = New System.Windows.Forms.Button()
        Me.GET_TINY_ERR = New System.Windows.Forms.Button()
        Me.EDIT_ERROR_NBR = New System.Windows.Forms.TextBox()
        Me.MSG2 = New System.Windows.Forms.Label()
        Me.MSG = New System.Windows.Forms.Label()
        Me.EDIT_USER_KEY = New System.Windows.Forms.TextBox()
        Me.SET_USER_KEY = New System.Windows.Forms.Button()
        Me.SHOW_INFO = New System.Windows.Forms.Button()
        Me.GET_ERROR2 = New System.Windows.Forms.Button()
        Me.EDIT_ERROR_NBR2 = New System.Windows.Forms.TextBox()
        Me.MSG3 = New System.Windows.Forms.Label()
        Me.GET_SERIAL_NBR = New System.Windows.Forms.Button()
        Me.EDIT_SERIAL_NBR = New System.Windows.Forms.TextBox()
        Me.GET_SPECIAL_ID = New System.Windows.Forms.Button()
        Me.EDIT_SPECIAL_ID = New System.Windows.Forms.TextBox()
        Me.GET_DATA = New System.Windows.Forms.Button()
        Me.EDIT_DATA_PARTITION = New System.Windows.Forms.TextBox()
        Me.SET_DATA = New System.Windows.Forms.Button()
        Me.GET_MAX_NT_USER = New System.Windows.Forms.Button()
        Me.EDIT_MAX_NT_USER = New System.Windows.Forms.TextBox()
        Me.GET_NT_USER = New System.Windows.Forms.Button()
        Me.EDIT_NT_USER = New System.Windows.Forms.TextBox()
        Me.SET_NT_USER = New System.Windows.Forms.Button()
        Me.GET_TIMER = New System.Windows.Forms.Button()
        Me.EDIT_TIMER = New System.Windows.Forms.TextBox()
        Me.SET_TIMER = New System.Windows.Forms.Button()
        Me.GET_COUNTER = New System.Windows.Forms.Button()
        Me.EDIT_COUNTER = New System.Windows.Forms.TextBox()
        Me.SET_COUNTER = New System.Windows.Forms.Button()
        Me.ERR_FOR_SETTING = New System.Windows.Forms.Label()
        Me.ENABLE_AUTO_CHECK = New System.Windows.Forms.Button()
        Me.DESABLE_AUTO_CHECK = New System.Windows.Forms.Button()
        Me.label10 = New System.Windows.Forms.Label()
        Me.EDIT_USER_KEY_HID = New System.Windows.Forms.TextBox()
        Me.FIRST_TINY_HID = New System.Windows.Forms.Button()
        Me.GET_ERROR_HID = New System.Windows.Forms.Button()
        Me.EDIT_ERROR_NBR_HID = New System.Windows.Forms.TextBox()
        Me.PM2 = New System.Windows.Forms.Label()
        Me.NEXT_TINY_HID = New System.Windows.Forms.Button()
        Me.GET_ERROR_HID2 = New System.Windows.Forms.Button()
        Me.EDIT_ERROR_NBR_HID2 = New System.Windows.Forms.TextBox()
        Me.PM3 = New System.Windows.Forms.Label()
        Me.GET_SERIAL_NBR_HID = New System.Windows.Forms.Button()
        Me.EDIT_SERIAL_NBR_HID = New System.Windows.Forms.TextBox()
        Me.GET_SPECIAL_ID_HID = New System.Windows.Forms.Button()
        Me.EDIT_SPECIAL_ID_HID = New System.Windows.Forms.TextBox()
        Me.GET_DATA_HID = New System.Windows.Forms.Button()
        Me.EDIT_DATA_PARTITION_HID = New System.Windows.Forms.TextBox()
        Me.SET_DATA_HID = New System.Windows.Forms.Button()
        Me.GET_MAX_NT_USER_HID = New System.Windows.Forms.Button()
        Me.EDIT_MAX_NT_USER_HID = New System.Windows.Forms.TextBox()
        Me.GET_NT_USER_HID = New System.Windows.Forms.Button()
        Me.EDIT_NT_USER_HID = New System.Windows.Forms.TextBox()
        Me.SET_NT_USER_HID = New System.Windows.Forms.Button()
        Me.GET_TIMER_HID = New System.Windows.Forms.Button()
        Me.EDIT_TIMER_HID = New System.Windows.Forms.TextBox()
        Me.SET_TIMER_HID = New System.Windows.Forms.Button()
        Me.GET_COUNTER_HID = New System.Windows.Forms.Button()
        Me.EDIT_COUNTER_HID = New System.Windows.Forms.TextBox()
        Me.SET_COUNTER_HID = New System.Windows.Forms.Button()
        Me.ENABLE_AUTO_CHECK_HID = New System.Windows.Forms.Button()
        Me.DESABLE_AUTO_CHECK_HID = New System.Windows.Forms.Button()
        Me.NET_PM = New System.Windows.Forms.Label()
        Me.EDIT_SERVER_IP = New System.Windows.Forms.TextBox()
        Me.SET_SERVER_IP = New System.Windows.Forms.Button()
        Me.NETWORK_INIT = New System.Windows.Forms.Button()
        Me.GET_ERROR_NET = New System.Windows.Forms.Button()
        Me.EDIT_ERROR_NBR_NET = New System.Windows.Forms.TextBox()
        Me.NET_PM2 = New System.Windows.Forms.Label()
        Me.NET_PM3 = New System.Windows.Forms.Label()
        Me.EDIT_USER_KEY_NET = New System.Windows.Forms.TextBox()
        Me.SET_USER_KEY_NET = New System.Windows.Forms.Button()
        Me.SHOW_INFO_NET = New System.Windows.Forms.Button()
        Me.GET_ERROR_NET2 = New System.Windows.Forms.Button()
        Me.EDIT_ERROR_NBR_NET2 = New System.Windows.Forms.TextBox()
        Me.NET_PM4 = New System.Windows.Forms.Label()
        Me.GET_SERIAL_NBR_NET = New System.Windows.Forms.Button()
        Me.EDIT_SERIAL_NBR_NET = New System.Windows.Forms.TextBox()
        Me.GET_SPECIAL_ID_NET = New System.Windows.Forms.Button()
        Me.EDIT_SPECIAL_ID_NET = New System.Windows.Forms.TextBox()
        Me.GET_DATA_NET = New System.Windows.Forms.Button()
        Me.EDIT_DATA_NET = New System.Windows.Forms.TextBox()
        Me.SET_DATA_NET = New System.Windows.Forms.Button()
        Me.GET_MAX_NT_USER_NET = New System.Windows.Forms.Button()
        Me.EDIT_MAX_NT_USER_NET = New System.Windows.Forms.TextBox()
        Me.GET_NT_USER_NET = New System.Windows.Forms.Button()
        Me.EDIT_NT_USER_NET = New System.Windows.Forms.TextBox()
        Me.GET_TIMER_NET = New System.Windows.Forms.Button()
        Me.EDIT_TIMER_NET = New System.Windows.Forms.TextBox()
        Me.SET_TIMER_NET = New System.Windows.Forms.Button()
        Me.GET_COUNTER_NET = New System.Windows.Forms.Button()
        Me.EDIT_COUNTER_NET = New System.Windows.Forms.TextBox()
        Me.SET_COUNTER_NET = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.userkeysingle_txt = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.safekey1_txt = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.safekey2_txt = New System.Windows.Forms.TextBox()
        Me.connectsingle_btn = New System.Windows.Forms.Button()
        Me.geterrorcode_btn = New System.Windows.Forms.Button()
        Me.geterrcode_btn = New System.Windows.Forms.Button()
        Me.findnexttiny_btn = New System.Windows.Forms.Button()
        Me.errorcodesingle_lbl = New System.Windows.Forms.Label()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.getdatasingle_cmb = New System.Windows.Forms.ComboBox()
        Me.getdatasingle_txt = New System.Windows.Forms.TextBox()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.setdatasingle_cmb = New System.Windows.Forms.ComboBox()
        Me.setdatasingle_txt = New System.Windows.Forms.TextBox()
        Me.setdatasingle_btn = New System.Windows.Forms.Button()
        Me.groupBox3 = New System.Windows.Forms.GroupBox()
        Me.GetQuerysingle_btn = New System.Windows.Forms.Button()
        Me.querytxt_txt = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.serverip_txt = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.userkeynet_txt = New System.Windows.Forms.TextBox()
        Me.connectnet_btn = New System.Windows.Forms.Button()
        Me.geterrcodenet_btn = New System.Windows.Forms.Button()
        Me.label15 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.getdatanet_cmb = New System.Windows.Forms.ComboBox()
        Me.getdatanet_txt = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.setdatanet_cmb = New System.Windows.Forms.ComboBox()
        Me.setdatanet_txt = New System.Windows.Forms.TextBox()
        Me.setdatanet_btn = New System.Windows.Forms.Button()
        Me.getquerynet_btn = New System.Windows.Forms.Button()
        Me.querynet_txt = New System.Windows.Forms.TextBox()
        Me.AxTiny1 = New AxTINYLib.AxTiny()
        Me.AxTinyPlusCtrl1 = New AxTINYLib.AxTinyPlusCtrl()
        Me.tabControl1.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        Me.tabPage2.SuspendLayout()
        Me.tabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        Me.groupBox3.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.SuspendLayout()
        Me.tabControl1.Controls.Add(Me.tabPage1)
        Me.tabControl1.Controls.Add(Me.tabPage2)
        Me.tabControl1.Controls.Add(Me.tabPage3)
        Me.tabControl1.Controls.Add(Me.TabPage4)
        Me.tabControl1.Controls.Add(Me.TabPage5)
        Me.tabControl1.Location = New System.Drawing.Point(12, 12)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(680, 472)
        Me.tabPage1.Controls.Add(Me.INITIALIZE)
        Me.tabPage1.Controls.Add(Me.GET_TINY_ERR)
        Me.tabPage1.Controls.Add(Me.EDIT_ERROR_NBR)
        Me.tabPage1.Controls.Add(Me.MSG2)
        Me.tabPage1.Controls.Add(Me.MSG)
        Me.tabPage1.Controls.Add(Me.EDIT_USER_KEY)
        Me.tabPage1.Controls.Add(Me.SET_USER_KEY)
        Me.tabPage1.Controls.Add(Me.SHOW_INFO)
        Me.tabPage1.Controls.Add(Me.GET_ERROR2)
        Me.tabPage1.Controls.Add(Me.EDIT_ERROR_NBR2)
        Me.tabPage1.Controls.Add(Me.MSG3)
        Me.tabPage1.Controls.Add(Me.GET_SERIAL_NBR)
        Me.tabPage1.Controls.Add(Me.EDIT_SERIAL_NBR)
        Me.tabPage1.Controls.Add(Me.GET_SPECIAL_ID)
        Me.tabPage1.Controls.Add(Me.EDIT_SPECIAL_ID)
        Me.tabPage1.Controls.Add(Me.GET_DATA)
        Me.tabPage1.Controls.Add(Me.EDIT_DATA_PARTITION)
        Me.tabPage1.Controls.Add(Me.SET_DATA)
        Me.tabPage1.Controls.Add(Me.GET_MAX_NT_USER)
        Me.tabPage1.Controls.Add(Me.EDIT_MAX_NT_USER)
        Me.tabPage1.Controls.Add(Me.GET_NT_USER)
        Me.tabPage1.Controls.Add(Me.EDIT_NT_USER)
        Me.tabPage1.Controls.Add(Me.SET_NT_USER)
        Me.tabPage1.Controls.Add(Me.GET_TIMER)
        Me.tabPage1.Controls.Add(Me.EDIT_TIMER)
        Me.tabPage1.Controls.Add(Me.SET_TIMER)
        Me.tabPage1.Controls.Add(Me.GET_COUNTER)
        Me.tabPage1.Controls.Add(Me.EDIT_COUNTER)
        Me.tabPage1.Controls.Add(Me.SET_COUNTER)
        Me.tabPage1.Controls.Add(Me.ERR_FOR_SETTING)
        Me.tabPage1.Controls.Add(Me.ENABLE_AUTO_CHECK)
        Me.tabPage1.Controls.Add(Me.DESABLE_AUTO_CHECK)
        Me.tabPage1.Name = "tabPage1"
        Me.tabPage1.Text = "Local Dongle"
        Me.tabPage2.Controls.Add(Me.label10)
        Me.tabPage2.Controls.Add(Me.EDIT_USER_KEY_HID)
        Me.tabPage2.Controls.Add(Me.FIRST_TINY_HID)
        Me.tabPage2.Controls.Add(Me.GET_ERROR_HID)
        Me.tabPage2.Controls.Add(Me.EDIT_ERROR_NBR_HID)
        Me.tabPage2.Controls.Add(Me.PM2)
        Me.tabPage2.Controls.Add(Me.NEXT_TINY_HID)
        Me.tabPage2.Controls.Add(Me.GET_ERROR_HID2)
        Me.tabPage2.Controls.Add(Me.EDIT_ERROR_NBR_HID2)
        Me.tabPage2.Controls.Add(Me.PM3)
        Me.tabPage2.Controls.Add(Me.GET_SERIAL_NBR_HID)
        Me.tabPage2.Controls.Add(Me.EDIT_SERIAL_NBR_HID)
        Me.tabPage2.Controls.Add(Me.GET_SPECIAL_ID_HID)
        Me.tabPage2.Controls.Add(Me.EDIT_SPECIAL_ID_HID)
        Me.tabPage2.Controls.Add(Me.GET_DATA_HID)
        Me.tabPage2.Controls.Add(Me.EDIT_DATA_PARTITION_HID)
        Me.tabPage2.Controls.Add(Me.SET_DATA_HID)
        Me.tabPage2.Controls.Add(Me.GET_MAX_NT_USER_HID)
        Me.tabPage2.Controls.Add(Me.EDIT_MAX_NT_USER_HID)
        Me.tabPage2.Controls.Add(Me.GET_NT_USER_HID)
        Me.tabPage2.Controls.Add(Me.EDIT_NT_USER_HID)
        Me.tabPage2.Controls.Add(Me.SET_NT_USER_HID)
        Me.tabPage2.Controls.Add(Me.GET_TIMER_HID)
        Me.tabPage2.Controls.Add(Me.EDIT_TIMER_HID)
        Me.tabPage2.Controls.Add(Me.SET_TIMER_HID)
        Me.tabPage2.Controls.Add(Me.GET_COUNTER_HID)
        Me.tabPage2.Controls.Add(Me.EDIT_COUNTER_HID)
        Me.tabPage2.Controls.Add(Me.SET_COUNTER_HID)
        Me.tabPage2.Controls.Add(Me.ENABLE_AUTO_CHECK_HID)
        Me.tabPage2.Controls.Add(Me.DESABLE_AUTO_CHECK_HID)
        Me.tabPage2.Name = "tabPage2"
        Me.tabPage2.Text = "HID Dongles"
        Me.tabPage3.Controls.Add(Me.NET_PM)
        Me.tabPage3.Controls.Add(Me.EDIT_SERVER_IP)
        Me.tabPage3.Controls.Add(Me.SET_SERVER_IP)
        Me.tabPage3.Controls.Add(Me.NETWORK_INIT)
        Me.tabPage3.Controls.Add(Me.GET_ERROR_NET)
        Me.tabPage3.Controls.Add(Me.EDIT_ERROR_NBR_NET)
        Me.tabPage3.Controls.Add(Me.NET_PM2)
        Me.tabPage3.Controls.Add(Me.NET_PM3)
        Me.tabPage3.Controls.Add(Me.EDIT_USER_KEY_NET)
        Me.tabPage3.Controls.Add(Me.SET_USER_KEY_NET)
        Me.tabPage3.Controls.Add(Me.SHOW_INFO_NET)
        Me.tabPage3.Controls.Add(Me.GET_ERROR_NET2)
        Me.tabPage3.Controls.Add(Me.EDIT_ERROR_NBR_NET2)
        Me.tabPage3.Controls.Add(Me.NET_PM4)
        Me.tabPage3.Controls.Add(Me.GET_SERIAL_NBR_NET)
        Me.tabPage3.Controls.Add(Me.EDIT_SERIAL_NBR_NET)
        Me.tabPage3.Controls.Add(Me.GET_SPECIAL_ID_NET)
        Me.tabPage3.Controls.Add(Me.EDIT_SPECIAL_ID_NET)
        Me.tabPage3.Controls.Add(Me.GET_DATA_NET)
        Me.tabPage3.Controls.Add(Me.EDIT_DATA_NET)
        Me.tabPage3.Controls.Add(Me.SET_DATA_NET)
        Me.tabPage3.Controls.Add(Me.GET_MAX_NT_USER_NET)
        Me.tabPage3.Controls.Add(Me.EDIT_MAX_NT_USER_NET)
        Me.tabPage3.Controls.Add(Me.GET_NT_USER_NET)
        Me.tabPage3.Controls.Add(Me.EDIT_NT_USER_NET)
        Me.tabPage3.Controls.Add(Me.GET_TIMER_NET)
        Me.tabPage3.Controls.Add(Me.EDIT_TIMER_NET)
        Me.tabPage3.Controls.Add(Me.SET_TIMER_NET)
        Me.tabPage3.Controls.Add(Me.GET_COUNTER_NET)
        Me.tabPage3.Controls.Add(Me.EDIT_COUNTER_NET)
        Me.tabPage3.Controls.Add(Me.SET_COUNTER_NET)
        Me.tabPage3.Name = "tabPage3"
        Me.tabPage3.Text = "Network Dongle"
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.userkeysingle_txt)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.safekey1_txt)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.safekey2_txt)
        Me.TabPage4.Controls.Add(Me.connectsingle_btn)
        Me.TabPage4.Controls.Add(Me.geterrorcode_btn)
        Me.TabPage4.Controls.Add(Me.geterrcode_btn)
        Me.TabPage4.Controls.Add(Me.findnexttiny_btn)
        Me.TabPage4.Controls.Add(Me.errorcodesingle_lbl)
        Me.TabPage4.Controls.Add(Me.groupBox1)
        Me.TabPage4.Controls.Add(Me.groupBox2)
        Me.TabPage4.Controls.Add(Me.groupBox3)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Plus Dongle"
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.Controls.Add(Me.serverip_txt)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.userkeynet_txt)
        Me.TabPage5.Controls.Add(Me.connectnet_btn)
        Me.TabPage5.Controls.Add(Me.geterrcodenet_btn)
        Me.TabPage5.Controls.Add(Me.label15)
        Me.TabPage5.Controls.Add(Me.GroupBox14)
        Me.TabPage5.Controls.Add(Me.GroupBox13)
        Me.TabPage5.Controls.Add(Me.getquerynet_btn)
        Me.TabPage5.Controls.Add(Me.querynet_txt)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "Plus Network Dongle"
        Me.INITIALIZE.Location = New System.Drawing.Point(10, 10)
        Me.INITIALIZE.Name = "INITIALIZE"
        Me.INITIALIZE.Size = New System.Drawing.Size(110, 23)
        Me.INITIALIZE.Text = "Initialize"
        Me.GET_TINY_ERR.Enabled = False
        Me.GET_TINY_ERR.Location = New System.Drawing.Point(10, 40)
        Me.GET_TINY_ERR.Name = "GET_TINY_ERR"
        Me.GET_TINY_ERR.Size = New System.Drawing.Size(110, 23)
        Me.GET_TINY_ERR.Text = "Get Error"
        Me.EDIT_ERROR_NBR.Enabled = False
        Me.EDIT_ERROR_NBR.Location = New System.Drawing.Point(130, 41)
        Me.EDIT_ERROR_NBR.Name = "EDIT_ERROR_NBR"
        Me.EDIT_ERROR_NBR.Size = New System.Drawing.Size(50, 20)
        Me.MSG2.Enabled = False
        Me.MSG2.Location = New System.Drawing.Point(190, 44)
        Me.MSG2.Name = "MSG2"
        Me.MSG2.Size = New System.Drawing.Size(200, 18)
        Me.MSG.Enabled = False
        Me.MSG.Location = New System.Drawing.Point(10, 78)
        Me.MSG.Name = "MSG"
        Me.MSG.Size = New System.Drawing.Size(60, 18)
        Me.MSG.Text = "User Key:"
        Me.EDIT_USER_KEY.Enabled = False
        Me.EDIT_USER_KEY.Location = New System.Drawing.Point(75, 75)
        Me.EDIT_USER_KEY.Name = "EDIT_USER_KEY"
        Me.EDIT_USER_KEY.Size = New System.Drawing.Size(105, 20)
        Me.SET_USER_KEY.Enabled = False
        Me.SET_USER_KEY.Location = New System.Drawing.Point(190, 74)
        Me.SET_USER_KEY.Name = "SET_USER_KEY"
        Me.SET_USER_KEY.Size = New System.Drawing.Size(110, 23)
        Me.SET_USER_KEY.Text = "Set User Key"
        Me.SHOW_INFO.Enabled = False
        Me.SHOW_INFO.Location = New System.Drawing.Point(10, 105)
        Me.SHOW_INFO.Name = "SHOW_INFO"
        Me.SHOW_INFO.Size = New System.Drawing.Size(110, 23)
        Me.SHOW_INFO.Text = "Show Info"
        Me.GET_ERROR2.Enabled = False
        Me.GET_ERROR2.Location = New System.Drawing.Point(10, 135)
        Me.GET_ERROR2.Name = "GET_ERROR2"
        Me.GET_ERROR2.Size = New System.Drawing.Size(110, 23)
        Me.GET_ERROR2.Text = "Get Error"
        Me.EDIT_ERROR_NBR2.Enabled = False
        Me.EDIT_ERROR_NBR2.Location = New System.Drawing.Point(130, 136)
        Me.EDIT_ERROR_NBR2.Name = "EDIT_ERROR_NBR2"
        Me.EDIT_ERROR_NBR2.Size = New System.Drawing.Size(50, 20)
        Me.MSG3.Enabled = False
        Me.MSG3.Location = New System.Drawing.Point(190, 139)
        Me.MSG3.Name = "MSG3"
        Me.MSG3.Size = New System.Drawing.Size(200, 18)
        Me.GET_SERIAL_NBR.Enabled = False
        Me.GET_SERIAL_NBR.Location = New System.Drawing.Point(10, 175)
        Me.GET_SERIAL_NBR.Name = "GET_SERIAL_NBR"
        Me.GET_SERIAL_NBR.Size = New System.Drawing.Size(130, 23)
        Me.GET_SERIAL_NBR.Text = "Get Serial Number"
        Me.EDIT_SERIAL_NBR.Enabled = False
        Me.EDIT_SERIAL_NBR.Location = New System.Drawing.Point(150, 176)
        Me.EDIT_SERIAL_NBR.Name = "EDIT_SERIAL_NBR"
        Me.EDIT_SERIAL_NBR.Size = New System.Drawing.Size(200, 20)
        Me.GET_SPECIAL_ID.Enabled = False
        Me.GET_SPECIAL_ID.Location = New System.Drawing.Point(10, 205)
        Me.GET_SPECIAL_ID.Name = "GET_SPECIAL_ID"
        Me.GET_SPECIAL_ID.Size = New System.Drawing.Size(130, 23)
        Me.GET_SPECIAL_ID.Text = "Get Special ID"
        Me.EDIT_SPECIAL_ID.Enabled = False
        Me.EDIT_SPECIAL_ID.Location = New System.Drawing.Point(150, 206)
        Me.EDIT_SPECIAL_ID.Name = "EDIT_SPECIAL_ID"
        Me.EDIT_SPECIAL_ID.Size = New System.Drawing.Size(200, 20)
        Me.GET_DATA.Enabled = False
        Me.GET_DATA.Location = New System.Drawing.Point(10, 235)
        Me.GET_DATA.Name = "GET_DATA"
        Me.GET_DATA.Size = New System.Drawing.Size(130, 23)
        Me.GET_DATA.Text = "Get Data"
        Me.EDIT_DATA_PARTITION.Enabled = False
        Me.EDIT_DATA_PARTITION.Location = New System.Drawing.Point(150, 236)
        Me.EDIT_DATA_PARTITION.Name = "EDIT_DATA_PARTITION"
        Me.EDIT_DATA_PARTITION.Size = New System.Drawing.Size(200, 20)
        Me.SET_DATA.Enabled = False
        Me.SET_DATA.Location = New System.Drawing.Point(360, 235)
        Me.SET_DATA.Name = "SET_DATA"
        Me.SET_DATA.Size = New System.Drawing.Size(100, 23)
        Me.SET_DATA.Text = "Set Data"
        Me.GET_MAX_NT_USER.Enabled = False
        Me.GET_MAX_NT_USER.Location = New System.Drawing.Point(10, 265)
        Me.GET_MAX_NT_USER.Name = "GET_MAX_NT_USER"
        Me.GET_MAX_NT_USER.Size = New System.Drawing.Size(130, 23)
        Me.GET_MAX_NT_USER.Text = "Get Max NT Users"
        Me.EDIT_MAX_NT_USER.Enabled = False
        Me.EDIT_MAX_NT_USER.Location = New System.Drawing.Point(150, 266)
        Me.EDIT_MAX_NT_USER.Name = "EDIT_MAX_NT_USER"
        Me.EDIT_MAX_NT_USER.Size = New System.Drawing.Size(200, 20)
        Me.GET_NT_USER.Enabled = False
        Me.GET_NT_USER.Location = New System.Drawing.Point(10, 295)
        Me.GET_NT_USER.Name = "GET_NT_USER"
        Me.GET_NT_USER.Size = New System.Drawing.Size(130, 23)
        Me.GET_NT_USER.Text = "Get NT User"
        Me.EDIT_NT_USER.Enabled = False
        Me.EDIT_NT_USER.Location = New System.Drawing.Point(150, 296)
        Me.EDIT_NT_USER.Name = "EDIT_NT_USER"
        Me.EDIT_NT_USER.Size = New System.Drawing.Size(200, 20)
        Me.SET_NT_USER.Enabled = False
        Me.SET_NT_USER.Location = New System.Drawing.Point(360, 295)
        Me.SET_NT_USER.Name = "SET_NT_USER"
        Me.SET_NT_USER.Size = New System.Drawing.Size(100, 23)
        Me.SET_NT_USER.Text = "Set NT User"
        Me.GET_TIMER.Enabled = False
        Me.GET_TIMER.Location = New System.Drawing.Point(10, 325)
        Me.GET_TIMER.Name = "GET_TIMER"
        Me.GET_TIMER.Size = New System.Drawing.Size(130, 23)
        Me.GET_TIMER.Text = "Get Timer"
        Me.EDIT_TIMER.Enabled = False
        Me.EDIT_TIMER.Location = New System.Drawing.Point(150, 326)
        Me.EDIT_TIMER.Name = "EDIT_TIMER"
        Me.EDIT_TIMER.Size = New System.Drawing.Size(200, 20)
        Me.SET_TIMER.Enabled = False
        Me.SET_TIMER.Location = New System.Drawing.Point(360, 325)
        Me.SET_TIMER.Name = "SET_TIMER"
        Me.SET_TIMER.Size = New System.Drawing.Size(100, 23)
        Me.SET_TIMER.Text = "Set Timer"
        Me.GET_COUNTER.Enabled = False
        Me.GET_COUNTER.Location = New System.Drawing.Point(10, 355)
        Me.GET_COUNTER.Name = "GET_COUNTER"
        Me.GET_COUNTER.Size = New System.Drawing.Size(130, 23)
        Me.GET_COUNTER.Text = "Get Counter"
        Me.EDIT_COUNTER.Enabled = False
        Me.EDIT_COUNTER.Location = New System.Drawing.Point(150, 356)
        Me.EDIT_COUNTER.Name = "EDIT_COUNTER"
        Me.EDIT_COUNTER.Size = New System.Drawing.Size(200, 20)
        Me.SET_COUNTER.Enabled = False
        Me.SET_COUNTER.Location = New System.Drawing.Point(360, 355)
        Me.SET_COUNTER.Name = "SET_COUNTER"
        Me.SET_COUNTER.Size = New System.Drawing.Size(100, 23)
        Me.SET_COUNTER.Text = "Set Counter"
        Me.ERR_FOR_SETTING.Location = New System.Drawing.Point(10, 390)
        Me.ERR_FOR_SETTING.Name = "ERR_FOR_SETTING"
        Me.ERR_FOR_SETTING.Size = New System.Drawing.Size(450, 18)
        Me.ENABLE_AUTO_CHECK.Enabled = False
        Me.ENABLE_AUTO_CHECK.Location = New System.Drawing.Point(480, 10)
        Me.ENABLE_AUTO_CHECK.Name = "ENABLE_AUTO_CHECK"
        Me.ENABLE_AUTO_CHECK.Size = New System.Drawing.Size(150, 23)
        Me.ENABLE_AUTO_CHECK.Text = "Enable Auto Check"
        Me.DESABLE_AUTO_CHECK.Enabled = False
        Me.DESABLE_AUTO_CHECK.Location = New System.Drawing.Point(480, 40)
        Me.DESABLE_AUTO_CHECK.Name = "DESABLE_AUTO_CHECK"
        Me.DESABLE_AUTO_CHECK.Size = New System.Drawing.Size(150, 23)
        Me.DESABLE_AUTO_CHECK.Text = "Disable Auto Check"
        Me.label10.Location = New System.Drawing.Point(10, 13)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(60, 18)
        Me.label10.Text = "User Key:"
        Me.EDIT_USER_KEY_HID.Location = New System.Drawing.Point(75, 10)
        Me.EDIT_USER_KEY_HID.Name = "EDIT_USER_KEY_HID"
        Me.EDIT_USER_KEY_HID.Size = New System.Drawing.Size(105, 20)
        Me.FIRST_TINY_HID.Location = New System.Drawing.Point(190, 9)
        Me.FIRST_TINY_HID.Name = "FIRST_TINY_HID"
        Me.FIRST_TINY_HID.Size = New System.Drawing.Size(110, 23)
        Me.FIRST_TINY_HID.Text = "First HID Dongle"
        Me.GET_ERROR_HID.Enabled = False
        Me.GET_ERROR_HID.Location = New System.Drawing.Point(10, 40)
        Me.GET_ERROR_HID.Name = "GET_ERROR_HID"
        Me.GET_ERROR_HID.Size = New System.Drawing.Size(110, 23)
        Me.GET_ERROR_HID.Text = "Get Error"
        Me.EDIT_ERROR_NBR_HID.Enabled = False
        Me.EDIT_ERROR_NBR_HID.Location = New System.Drawing.Point(130, 41)
        Me.EDIT_ERROR_NBR_HID.Name = "EDIT_ERROR_NBR_HID"
        Me.EDIT_ERROR_NBR_HID.Size = New System.Drawing.Size(50, 20)
        Me.PM2.Enabled = False
        Me.PM2.Location = New System.Drawing.Point(190, 44)
        Me.PM2.Name = "PM2"
        Me.PM2.Size = New System.Drawing.Size(200, 18)
        Me.NEXT_TINY_HID.Enabled = False
        Me.NEXT_TINY_HID.Location = New System.Drawing.Point(10, 75)
        Me.NEXT_TINY_HID.Name = "NEXT_TINY_HID"
        Me.NEXT_TINY_HID.Size = New System.Drawing.Size(110, 23)
        Me.NEXT_TINY_HID.Text = "Next HID Dongle"
        Me.GET_ERROR_HID2.Enabled = False
        Me.GET_ERROR_HID2.Location = New System.Drawing.Point(10, 105)
        Me.GET_ERROR_HID2.Name = "GET_ERROR_HID2"
        Me.GET_ERROR_HID2.Size = New System.Drawing.Size(110, 23)
        Me.GET_ERROR_HID2.Text = "Get Error"
        Me.EDIT_ERROR_NBR_HID2.Enabled = False
        Me.EDIT_ERROR_NBR_HID2.Location = New System.Drawing.Point(130, 106)
        Me.EDIT_ERROR_NBR_HID2.Name = "EDIT_ERROR_NBR_HID2"
        Me.EDIT_ERROR_NBR_HID2.Size = New System.Drawing.Size(50, 20)
        Me.PM3.Enabled = False
        Me.PM3.Location = New System.Drawing.Point(190, 109)
        Me.PM3.Name = "PM3"
        Me.PM3.Size = New System.Drawing.Size(200, 18)
        Me.GET_SERIAL_NBR_HID.Enabled = False
        Me.GET_SERIAL_NBR_HID.Location = New System.Drawing.Point(10, 145)
        Me.GET_SERIAL_NBR_HID.Name = "GET_SERIAL_NBR_HID"
        Me.GET_SERIAL_NBR_HID.Size = New System.Drawing.Size(130, 23)
        Me.GET_SERIAL_NBR_HID.Text = "Get Serial Number"
        Me.EDIT_SERIAL_NBR_HID.Enabled = False
        Me.EDIT_SERIAL_NBR_HID.Location = New System.Drawing.Point(150, 146)
        Me.EDIT_SERIAL_NBR_HID.Name = "EDIT_SERIAL_NBR_HID"
        Me.EDIT_SERIAL_NBR_HID.Size = New System.Drawing.Size(200, 20)
        Me.GET_SPECIAL_ID_HID.Enabled = False
        Me.GET_SPECIAL_ID_HID.Location = New System.Drawing.Point(10, 175)
        Me.GET_SPECIAL_ID_HID.Name = "GET_SPECIAL_ID_HID"
        Me.GET_SPECIAL_ID_HID.Size = New System.Drawing.Size(130, 23)
        Me.GET_SPECIAL_ID_HID.Text = "Get Special ID"
        Me.EDIT_SPECIAL_ID_HID.Enabled = False
        Me.EDIT_SPECIAL_ID_HID.Location = New System.Drawing.Point(150, 176)
        Me.EDIT_SPECIAL_ID_HID.Name = "EDIT_SPECIAL_ID_HID"
        Me.EDIT_SPECIAL_ID_HID.Size = New System.Drawing.Size(200, 20)
        Me.GET_DATA_HID.Enabled = False
        Me.GET_DATA_HID.Location = New System.Drawing.Point(10, 205)
        Me.GET_DATA_HID.Name = "GET_DATA_HID"
        Me.GET_DATA_HID.Size = New System.Drawing.Size(130, 23)
        Me.GET_DATA_HID.Text = "Get Data"
        Me.EDIT_DATA_PARTITION_HID.Enabled = False
        Me.EDIT_DATA_PARTITION_HID.Location = New System.Drawing.Point(150, 206)
        Me.EDIT_DATA_PARTITION_HID.Name = "EDIT_DATA_PARTITION_HID"
        Me.EDIT_DATA_PARTITION_HID.Size = New System.Drawing.Size(200, 20)
        Me.SET_DATA_HID.Enabled = False
        Me.SET_DATA_HID.Location = New System.Drawing.Point(360, 205)
        Me.SET_DATA_HID.Name = "SET_DATA_HID"
        Me.SET_DATA_HID.Size = New System.Drawing.Size(100, 23)
        Me.SET_DATA_HID.Text = "Set Data"
        Me.GET_MAX_NT_USER_HID.Enabled = False
        Me.GET_MAX_NT_USER_HID.Location = New System.Drawing.Point(10, 235)
        Me.GET_MAX_NT_USER_HID.Name = "GET_MAX_NT_USER_HID"
        Me.GET_MAX_NT_USER_HID.Size = New System.Drawing.Size(130, 23)
        Me.GET_MAX_NT_USER_HID.Text = "Get Max NT Users"
        Me.EDIT_MAX_NT_USER_HID.Enabled = False
        Me.EDIT_MAX_NT_USER_HID.Location = New System.Drawing.Point(150, 236)
        Me.EDIT_MAX_NT_USER_HID.Name = "EDIT_MAX_NT_USER_HID"
        Me.EDIT_MAX_NT_USER_HID.Size = New System.Drawing.Size(200, 20)
        Me.GET_NT_USER_HID.Enabled = False
        Me.GET_NT_USER_HID.Location = New System.Drawing.Point(10, 265)
        Me.GET_NT_USER_HID.Name = "GET_NT_USER_HID"
        Me.GET_NT_USER_HID.Size = New System.Drawing.Size(130, 23)
        Me.GET_NT_USER_HID.Text = "Get NT User"
        Me.EDIT_NT_USER_HID.Enabled = False
        Me.EDIT_NT_USER_HID.Location = New System.Drawing.Point(150, 266)
        Me.EDIT_NT_USER_HID.Name = "EDIT_NT_USER_HID"
        Me.EDIT_NT_USER_HID.Size = New System.Drawing.Size(200, 20)
        Me.SET_NT_USER_HID.Enabled = False
        Me.SET_NT_USER_HID.Location = New System.Drawing.Point(360, 265)
        Me.SET_NT_USER_HID.Name = "SET_NT_USER_HID"
        Me.SET_NT_USER_HID.Size = New System.Drawing.Size(100, 23)
        Me.SET_NT_USER_HID.Text = "Set NT User"
        Me.GET_TIMER_HID.Enabled = False
        Me.GET_TIMER_HID.Location = New System.Drawing.Point(10, 295)
        Me.GET_TIMER_HID.Name = "GET_TIMER_HID"
        Me.GET_TIMER_HID.Size = New System.Drawing.Size(130, 23)
        Me.GET_TIMER_HID.Text = "Get Timer"
        Me.EDIT_TIMER_HID.Enabled = False
        Me.EDIT_TIMER_HID.Location = New System.Drawing.Point(150, 296)
        Me.EDIT_TIMER_HID.Name = "EDIT_TIMER_HID"
        Me.EDIT_TIMER_HID.Size = New System.Drawing.Size(200, 20)
        Me.SET_TIMER_HID.Enabled = False
        Me.SET_TIMER_HID.Location = New System.Drawing.Point(360, 295)
        Me.SET_TIMER_HID.Name = "SET_TIMER_HID"
        Me.SET_TIMER_HID.Size = New System.Drawing.Size(100, 23)
        Me.SET_TIMER_HID.Text = "Set Timer"
        Me.GET_COUNTER_HID.Enabled = False
        Me.GET_COUNTER_HID.Location = New System.Drawing.Point(10, 325)
        Me.GET_COUNTER_HID.Name = "GET_COUNTER_HID"
        Me.GET_COUNTER_HID.Size = New System.Drawing.Size(130, 23)
        Me.GET_COUNTER_HID.Text = "Get Counter"
        Me.EDIT_COUNTER_HID.Enabled = False
        Me.EDIT_COUNTER_HID.Location = New System.Drawing.Point(150, 326)
        Me.EDIT_COUNTER_HID.Name = "EDIT_COUNTER_HID"
        Me.EDIT_COUNTER_HID.Size = New System.Drawing.Size(200, 20)
        Me.SET_COUNTER_HID.Enabled = False
        Me.SET_COUNTER_HID.Location = New System.Drawing.Point(360, 325)
        Me.SET_COUNTER_HID.Name = "SET_COUNTER_HID"
        Me.SET_COUNTER_HID.Size = New System.Drawing.Size(100, 23)
        Me.SET_COUNTER_HID.Text = "Set Counter"
        Me.ENABLE_AUTO_CHECK_HID.Enabled = False
        Me.ENABLE_AUTO_CHECK_HID.Location = New System.Drawing.Point(480, 10)
        Me.ENABLE_AUTO_CHECK_HID.Name = "ENABLE_AUTO_CHECK_HID"
        Me.ENABLE_AUTO_CHECK_HID.Size = New System.Drawing.Size(150, 23)
        Me.ENABLE_AUTO_CHECK_HID.Text = "Enable Auto Check"
        Me.DESABLE_AUTO_CHECK_HID.Enabled = False
        Me.DESABLE_AUTO_CHECK_HID.Location = New System.Drawing.Point(480, 40)
        Me.DESABLE_AUTO_CHECK_HID.Name = "DESABLE_AUTO_CHECK_HID"
        Me.DESABLE_AUTO_CHECK_HID.Size = New System.Drawing.Size(150, 23)
        Me.DESABLE_AUTO_CHECK_HID.Text = "Disable Auto Check"
        Me.NET_PM.Location = New System.Drawing.Point(10, 13)
        Me.NET_PM.Name = "NET_PM"
        Me.NET_PM.Size = New System.Drawing.Size(60, 18)
        Me.NET_PM.Text = "Server IP:"
        Me.EDIT_SERVER_IP.Location = New System.Drawing.Point(75, 10)
        Me.EDIT_SERVER_IP.Name = "EDIT_SERVER_IP"
        Me.EDIT_SERVER_IP.Size = New System.Drawing.Size(105, 20)
        Me.SET_SERVER_IP.Location = New System.Drawing.Point(190, 9)
        Me.SET_SERVER_IP.Name = "SET_SERVER_IP"
        Me.SET_SERVER_IP.Size = New System.Drawing.Size(110, 23)
        Me.SET_SERVER_IP.Text = "Set Server IP"
        Me.NETWORK_INIT.Enabled = False
        Me.NETWORK_INIT.Location = New System.Drawing.Point(10, 40)
        Me.NETWORK_INIT.Name = "NETWORK_INIT"
        Me.NETWORK_INIT.Size = New System.Drawing.Size(110, 23)
        Me.NETWORK_INIT.Text = "Network Init"
        Me.GET_ERROR_NET.Enabled = False
        Me.GET_ERROR_NET.Location = New System.Drawing.Point(10, 70)
        Me.GET_ERROR_NET.Name = "GET_ERROR_NET"
        Me.GET_ERROR_NET.Size = New System.Drawing.Size(110, 23)
        Me.GET_ERROR_NET.Text = "Get Error"
        Me.EDIT_ERROR_NBR_NET.Enabled = False
        Me.EDIT_ERROR_NBR_NET.Location = New System.Drawing.Point(130, 71)
        Me.EDIT_ERROR_NBR_NET.Name = "EDIT_ERROR_NBR_NET"
        Me.EDIT_ERROR_NBR_NET.Size = New System.Drawing.Size(50, 20)
        Me.NET_PM2.Enabled = False
        Me.NET_PM2.Location = New System.Drawing.Point(190, 74)
        Me.NET_PM2.Name = "NET_PM2"
        Me.NET_PM2.Size = New System.Drawing.Size(200, 18)
        Me.NET_PM3.Enabled = False
        Me.NET_PM3.Location = New System.Drawing.Point(10, 108)
        Me.NET_PM3.Name = "NET_PM3"
        Me.NET_PM3.Size = New System.Drawing.Size(60, 18)
        Me.NET_PM3.Text = "User Key:"
        Me.EDIT_USER_KEY_NET.Enabled = False
        Me.EDIT_USER_KEY_NET.Location = New System.Drawing.Point(75, 105)
        Me.EDIT_USER_KEY_NET.Name = "EDIT_USER_KEY_NET"
        Me.EDIT_USER_KEY_NET.Size = New System.Drawing.Size(105, 20)
        Me.SET_USER_KEY_NET.Enabled = False
        Me.SET_USER_KEY_NET.Location = New System.Drawing.Point(190, 104)
        Me.SET_USER_KEY_NET.Name = "SET_USER_KEY_NET"
        Me.SET_USER_KEY_NET.Size = New System.Drawing.Size(110, 23)
        Me.SET_USER_KEY_NET.Text = "Set User Key"
        Me.SHOW_INFO_NET.Enabled = False
        Me.SHOW_INFO_NET.Location = New System.Drawing.Point(10, 135)
        Me.SHOW_INFO_NET.Name = "SHOW_INFO_NET"
        Me.SHOW_INFO_NET.Size = New System.Drawing.Size(110, 23)
        Me.SHOW_INFO_NET.Text = "Show Info"
        Me.GET_ERROR_NET2.Enabled = False
        Me.GET_ERROR_NET2.Location = New System.Drawing.Point(10, 165)
        Me.GET_ERROR_NET2.Name = "GET_ERROR_NET2"
        Me.GET_ERROR_NET2.Size = New System.Drawing.Size(110, 23)
        Me.GET_ERROR_NET2.Text = "Get Error"
        Me.EDIT_ERROR_NBR_NET2.Enabled = False
        Me.EDIT_ERROR_NBR_NET2.Location = New System.Drawing.Point(130, 166)
        Me.EDIT_ERROR_NBR_NET2.Name = "EDIT_ERROR_NBR_NET2"
        Me.EDIT_ERROR_NBR_NET2.Size = New System.Drawing.Size(50, 20)
        Me.NET_PM4.Enabled = False
        Me.NET_PM4.Location = New System.Drawing.Point(190, 169)
        Me.NET_PM4.Name = "NET_PM4"
        Me.NET_PM4.Size = New System.Drawing.Size(200, 18)
        Me.GET_SERIAL_NBR_NET.Enabled = False
        Me.GET_SERIAL_NBR_NET.Location = New System.Drawing.Point(10, 205)
        Me.GET_SERIAL_NBR_NET.Name = "GET_SERIAL_NBR_NET"
        Me.GET_SERIAL_NBR_NET.Size = New System.Drawing.Size(130, 23)
        Me.GET_SERIAL_NBR_NET.Text = "Get Serial Number"
        Me.EDIT_SERIAL_NBR_NET.Enabled = False
        Me.EDIT_SERIAL_NBR_NET.Location = New System.Drawing.Point(150, 206)
        Me.EDIT_SERIAL_NBR_NET.Name = "EDIT_SERIAL_NBR_NET"
        Me.EDIT_SERIAL_NBR_NET.Size = New System.Drawing.Size(200, 20)
        Me.GET_SPECIAL_ID_NET.Enabled = False
        Me.GET_SPECIAL_ID_NET.Location = New System.Drawing.Point(10, 235)
        Me.GET_SPECIAL_ID_NET.Name = "GET_SPECIAL_ID_NET"
        Me.GET_SPECIAL_ID_NET.Size = New System.Drawing.Size(130, 23)
        Me.GET_SPECIAL_ID_NET.Text = "Get Special ID"
        Me.EDIT_SPECIAL_ID_NET.Enabled = False
        Me.EDIT_SPECIAL_ID_NET.Location = New System.Drawing.Point(150, 236)
        Me.EDIT_SPECIAL_ID_NET.Name = "EDIT_SPECIAL_ID_NET"
        Me.EDIT_SPECIAL_ID_NET.Size = New System.Drawing.Size(200, 20)
        Me.GET_DATA_NET.Enabled = False
        Me.GET_DATA_NET.Location = New System.Drawing.Point(10, 265)
        Me.GET_DATA_NET.Name = "GET_DATA_NET"
        Me.GET_DATA_NET.Size = New System.Drawing.Size(130, 23)
        Me.GET_DATA_NET.Text = "Get Data"
        Me.EDIT_DATA_NET.Enabled = False
        Me.EDIT_DATA_NET.Location = New System.Drawing.Point(150, 266)
        Me.EDIT_DATA_NET.Name = "EDIT_DATA_NET"
        Me.EDIT_DATA_NET.Size = New System.Drawing.Size(200, 20)
        Me.SET_DATA_NET.Enabled = False
        Me.SET_DATA_NET.Location = New System.Drawing.Point(360, 265)
        Me.SET_DATA_NET.Name = "SET_DATA_NET"
        Me.SET_DATA_NET.Size = New System.Drawing.Size(100, 23)
        Me.SET_DATA_NET.Text = "Set Data"
        Me.GET_MAX_NT_USER_NET.Enabled = False
        Me.GET_MAX_NT_USER_NET.Location = New System.Drawing.Point(10, 295)
        Me.GET_MAX_NT_USER_NET.Name = "GET_MAX_NT_USER_NET"
        Me.GET_MAX_NT_USER_NET.Size = New System.Drawing.Size(130, 23)
        Me.GET_MAX_NT_USER_NET.Text = "Get Max NT Users"
        Me.EDIT_MAX_NT_USER_NET.Enabled = False
        Me.EDIT_MAX_NT_USER_NET.Location = New System.Drawing.Point(150, 296)
        Me.EDIT_MAX_NT_USER_NET.Name = "EDIT_MAX_NT_USER_NET"
        Me.EDIT_MAX_NT_USER_NET.Size = New System.Drawing.Size(200, 20)
        Me.GET_NT_USER_NET.Enabled = False
        Me.GET_NT_USER_NET.Location = New System.Drawing.Point(10, 325)
        Me.GET_NT_USER_NET.Name = "GET_NT_USER_NET"
        Me.GET_NT_USER_NET.Size = New System.Drawing.Size(130, 23)
        Me.GET_NT_USER_NET.Text = "Get Online Users"
        Me.EDIT_NT_USER_NET.Enabled = False
        Me.EDIT_NT_USER_NET.Location = New System.Drawing.Point(150, 326)
        Me.EDIT_NT_USER_NET.Name = "EDIT_NT_USER_NET"
        Me.EDIT_NT_USER_NET.Size = New System.Drawing.Size(200, 20)
        Me.GET_TIMER_NET.Enabled = False
        Me.GET_TIMER_NET.Location = New System.Drawing.Point(10, 355)
        Me.GET_TIMER_NET.Name = "GET_TIMER_NET"
        Me.GET_TIMER_NET.Size = New System.Drawing.Size(130, 23)
        Me.GET_TIMER_NET.Text = "Get Timer"
        Me.EDIT_TIMER_NET.Enabled = False
        Me.EDIT_TIMER_NET.Location = New System.Drawing.Point(150, 356)
        Me.EDIT_TIMER_NET.Name = "EDIT_TIMER_NET"
        Me.EDIT_TIMER_NET.Size = New System.Drawing.Size(200, 20)
        Me.SET_TIMER_NET.Enabled = False
        Me.SET_TIMER_NET.Location = New System.Drawing.Point(360, 355)
        Me.SET_TIMER_NET.Name = "SET_TIMER_NET"
        Me.SET_TIMER_NET.Size = New System.Drawing.Size(100, 23)
        Me.SET_TIMER_NET.Text = "Set Timer"
        Me.GET_COUNTER_NET.Enabled = False
        Me.GET_COUNTER_NET.Location = New System.Drawing.Point(10, 385)
        Me.GET_COUNTER_NET.Name = "GET_COUNTER_NET"
        Me.GET_COUNTER_NET.Size = New System.Drawing.Size(130, 23)
        Me.GET_COUNTER_NET.Text = "Get Counter"
        Me.EDIT_COUNTER_NET.Enabled = False
        Me.EDIT_COUNTER_NET.Location = New System.Drawing.Point(150, 386)
        Me.EDIT_COUNTER_NET.Name = "EDIT_COUNTER_NET"
        Me.EDIT_COUNTER_NET.Size = New System.Drawing.Size(200, 20)
        Me.SET_COUNTER_NET.Enabled = False
        Me.SET_COUNTER_NET.Location = New System.Drawing.Point(360, 385)
        Me.SET_COUNTER_NET.Name = "SET_COUNTER_NET"
        Me.SET_COUNTER_NET.Size = New System.Drawing.Size(100, 23)
        Me.SET_COUNTER_NET.Text = "Set Counter"
        Me.Label7.Location = New System.Drawing.Point(10, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 18)
        Me.Label7.Text = "User Key:"
        Me.userkeysingle_txt.Location = New System.Drawing.Point(90, 10)
        Me.userkeysingle_txt.Name = "userkeysingle_txt"
        Me.userkeysingle_txt.Size = New System.Drawing.Size(150, 20)
        Me.Label17.Location = New System.Drawing.Point(10, 43)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 18)
        Me.Label17.Text = "Safe Key 1:"
        Me.safekey1_txt.Location = New System.Drawing.Point(90, 40)
        Me.safekey1_txt.Name = "safekey1_txt"
        Me.safekey1_txt.Size = New System.Drawing.Size(150, 20)
        Me.Label20.Location = New System.Drawing.Point(10, 73)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 18)
        Me.Label20.Text = "Safe Key 2:"
        Me.safekey2_txt.Location = New System.Drawing.Point(90, 70)
        Me.safekey2_txt.Name = "safekey2_txt"
        Me.safekey2_txt.Size = New System.Drawing.Size(150, 20)
        Me.connectsingle_btn.Location = New System.Drawing.Point(260, 9)
        Me.connectsingle_btn.Name = "connectsingle_btn"
        Me.connectsingle_btn.Size = New System.Drawing.Size(130, 23)
        Me.connectsingle_btn.Text = "Connect"
        Me.geterrorcode_btn.Enabled = False
        Me.geterrorcode_btn.Location = New System.Drawing.Point(260, 39)
        Me.geterrorcode_btn.Name = "geterrorcode_btn"
        Me.geterrorcode_btn.Size = New System.Drawing.Size(130, 23)
        Me.geterrorcode_btn.Text = "Get Error Code"
        Me.geterrcode_btn.Location = New System.Drawing.Point(400, 39)
        Me.geterrcode_btn.Name = "geterrcode_btn"
        Me.geterrcode_btn.Size = New System.Drawing.Size(130, 23)
        Me.geterrcode_btn.Text = "Read Status"
        Me.findnexttiny_btn.Location = New System.Drawing.Point(260, 69)
        Me.findnexttiny_btn.Name = "findnexttiny_btn"
        Me.findnexttiny_btn.Size = New System.Drawing.Size(130, 23)
        Me.findnexttiny_btn.Text = "Find Next"
        Me.errorcodesingle_lbl.Location = New System.Drawing.Point(10, 105)
        Me.errorcodesingle_lbl.Name = "errorcodesingle_lbl"
        Me.errorcodesingle_lbl.Size = New System.Drawing.Size(520, 18)
        Me.groupBox1.Controls.Add(Me.getdatasingle_cmb)
        Me.groupBox1.Controls.Add(Me.getdatasingle_txt)
        Me.groupBox1.Enabled = False
        Me.groupBox1.Location = New System.Drawing.Point(10, 135)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(320, 80)
        Me.groupBox1.Text = "Get Data"
        Me.getdatasingle_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.getdatasingle_cmb.Items.AddRange(New Object() {"Lock Name", "Serial Number", "Key Comment", "User Permission", "Time", "Credit", "Expiry", "Version"})
        Me.getdatasingle_cmb.Location = New System.Drawing.Point(10, 20)
        Me.getdatasingle_cmb.Name = "getdatasingle_cmb"
        Me.getdatasingle_cmb.Size = New System.Drawing.Size(140, 21)
        Me.getdatasingle_txt.Location = New System.Drawing.Point(160, 20)
        Me.getdatasingle_txt.Name = "getdatasingle_txt"
        Me.getdatasingle_txt.Size = New System.Drawing.Size(150, 20)
        Me.groupBox2.Controls.Add(Me.setdatasingle_cmb)
        Me.groupBox2.Controls.Add(Me.setdatasingle_txt)
        Me.groupBox2.Controls.Add(Me.setdatasingle_btn)
        Me.groupBox2.Enabled = False
        Me.groupBox2.Location = New System.Drawing.Point(340, 135)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(320, 80)
        Me.groupBox2.Text = "Set Data"
        Me.setdatasingle_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.setdatasingle_cmb.Items.AddRange(New Object() {"Key Comment", "User Permission", "Time", "Credit"})
        Me.setdatasingle_cmb.Location = New System.Drawing.Point(10, 20)
        Me.setdatasingle_cmb.Name = "setdatasingle_cmb"
        Me.setdatasingle_cmb.Size = New System.Drawing.Size(140, 21)
        Me.setdatasingle_txt.Location = New System.Drawing.Point(160, 20)
        Me.setdatasingle_txt.Name = "setdatasingle_txt"
        Me.setdatasingle_txt.Size = New System.Drawing.Size(150, 20)
        Me.setdatasingle_btn.Location = New System.Drawing.Point(160, 48)
        Me.setdatasingle_btn.Name = "setdatasingle_btn"
        Me.setdatasingle_btn.Size = New System.Drawing.Size(80, 23)
        Me.setdatasingle_btn.Text = "Set"
        Me.groupBox3.Controls.Add(Me.GetQuerysingle_btn)
        Me.groupBox3.Controls.Add(Me.querytxt_txt)
        Me.groupBox3.Enabled = False
        Me.groupBox3.Location = New System.Drawing.Point(10, 225)
        Me.groupBox3.Name = "groupBox3"
        Me.groupBox3.Size = New System.Drawing.Size(320, 80)
        Me.groupBox3.Text = "Query"
        Me.GetQuerysingle_btn.Enabled = False
        Me.GetQuerysingle_btn.Location = New System.Drawing.Point(10, 20)
        Me.GetQuerysingle_btn.Name = "GetQuerysingle_btn"
        Me.GetQuerysingle_btn.Size = New System.Drawing.Size(100, 23)
        Me.GetQuerysingle_btn.Text = "Query"
        Me.querytxt_txt.Enabled = False
        Me.querytxt_txt.Location = New System.Drawing.Point(120, 21)
        Me.querytxt_txt.Name = "querytxt_txt"
        Me.querytxt_txt.Size = New System.Drawing.Size(190, 20)
        Me.Label28.Location = New System.Drawing.Point(10, 13)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 18)
        Me.Label28.Text = "Server:"
        Me.serverip_txt.Location = New System.Drawing.Point(90, 10)
        Me.serverip_txt.Name = "serverip_txt"
        Me.serverip_txt.Size = New System.Drawing.Size(150, 20)
        Me.Label29.Location = New System.Drawing.Point(10, 43)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 18)
        Me.Label29.Text = "User Key:"
        Me.userkeynet_txt.Location = New System.Drawing.Point(90, 40)
        Me.userkeynet_txt.Name = "userkeynet_txt"
        Me.userkeynet_txt.Size = New System.Drawing.Size(150, 20)
        Me.connectnet_btn.Location = New System.Drawing.Point(260, 9)
        Me.connectnet_btn.Name = "connectnet_btn"
        Me.connectnet_btn.Size = New System.Drawing.Size(130, 23)
        Me.connectnet_btn.Text = "Connect"
        Me.geterrcodenet_btn.Enabled = False
        Me.geterrcodenet_btn.Location = New System.Drawing.Point(260, 39)
        Me.geterrcodenet_btn.Name = "geterrcodenet_btn"
        Me.geterrcodenet_btn.Size = New System.Drawing.Size(130, 23)
        Me.geterrcodenet_btn.Text = "Get Error Code"
        Me.label15.Location = New System.Drawing.Point(10, 75)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(520, 18)
        Me.GroupBox14.Controls.Add(Me.getdatanet_cmb)
        Me.GroupBox14.Controls.Add(Me.getdatanet_txt)
        Me.GroupBox14.Enabled = False
        Me.GroupBox14.Location = New System.Drawing.Point(10, 105)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(320, 80)
        Me.GroupBox14.Text = "Get Data"
        Me.getdatanet_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.getdatanet_cmb.Items.AddRange(New Object() {"Lock Name", "Serial Number", "Key Comment", "User Permission", "Time", "Credit", "Expiry", "Version"})
        Me.getdatanet_cmb.Location = New System.Drawing.Point(10, 20)
        Me.getdatanet_cmb.Name = "getdatanet_cmb"
        Me.getdatanet_cmb.Size = New System.Drawing.Size(140, 21)
        Me.getdatanet_txt.Location = New System.Drawing.Point(160, 20)
        Me.getdatanet_txt.Name = "getdatanet_txt"
        Me.getdatanet_txt.Size = New System.Drawing.Size(150, 20)
        Me.GroupBox13.Controls.Add(Me.setdatanet_cmb)
        Me.GroupBox13.Controls.Add(Me.setdatanet_txt)
        Me.GroupBox13.Controls.Add(Me.setdatanet_btn)
        Me.GroupBox13.Enabled = False
        Me.GroupBox13.Location = New System.Drawing.Point(340, 105)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(320, 80)
        Me.GroupBox13.Text = "Set Data"
        Me.setdatanet_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.setdatanet_cmb.Items.AddRange(New Object() {"Key Comment", "User Permission", "Time"})
        Me.setdatanet_cmb.Location = New System.Drawing.Point(10, 20)
        Me.setdatanet_cmb.Name = "setdatanet_cmb"
        Me.setdatanet_cmb.Size = New System.Drawing.Size(140, 21)
        Me.setdatanet_txt.Location = New System.Drawing.Point(160, 20)
        Me.setdatanet_txt.Name = "setdatanet_txt"
        Me.setdatanet_txt.Size = New System.Drawing.Size(150, 20)
        Me.setdatanet_btn.Location = New System.Drawing.Point(160, 48)
        Me.setdatanet_btn.Name = "setdatanet_btn"
        Me.setdatanet_btn.Size = New System.Drawing.Size(80, 23)
        Me.setdatanet_btn.Text = "Set"
        Me.getquerynet_btn.Enabled = False
        Me.getquerynet_btn.Location = New System.Drawing.Point(10, 195)
        Me.getquerynet_btn.Name = "getquerynet_btn"
        Me.getquerynet_btn.Size = New System.Drawing.Size(100, 23)
        Me.getquerynet_btn.Text = "Query"
        Me.querynet_txt.Enabled = False
        Me.querynet_txt.Location = New System.Drawing.Point(120, 196)
        Me.querynet_txt.Name = "querynet_txt"
        Me.querynet_txt.Size = New System.Drawing.Size(190, 20)
        Me.AxTiny1.Location = New System.Drawing.Point(0, 0)
        Me.AxTiny1.Name = "AxTiny1"
        Me.AxTiny1.Visible = False
        Me.AxTinyPlusCtrl1.Location = New System.Drawing.Point(0, 0)
        Me.AxTinyPlusCtrl1.Name = "AxTinyPlusCtrl1"
        Me.AxTinyPlusCtrl1.Visible = False
        Me.ClientSize = New System.Drawing.Size(704, 496)
        Me.Controls.Add(Me.tabControl1)
        Me.Controls.Add(Me.AxTiny1)
        Me.Controls.Add(Me.AxTinyPlusCtrl1)
        Me.Name = "Form1"
        Me.Text = "TinyVBExample"
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.groupBox3.ResumeLayout(False)
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.tabPage3.ResumeLayout(False)
        Me.tabPage2.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        Me.tabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        AddHandler Me.INITIALIZE.Click, AddressOf Me.INITIALIZE_Click
        AddHandler Me.GET_TINY_ERR.Click, AddressOf Me.GET_TINY_ERR_Click
        AddHandler Me.SET_USER_KEY.Click, AddressOf Me.SET_USER_KEY_Click
        AddHandler Me.SHOW_INFO.Click, AddressOf Me.SHOW_INFO_Click
        AddHandler Me.GET_ERROR2.Click, AddressOf Me.GET_ERROR2_Click
        AddHandler Me.GET_SERIAL_NBR.Click, AddressOf Me.GET_SERIAL_NBR_Click
        AddHandler Me.GET_SPECIAL_ID.Click, AddressOf Me.GET_SPECIAL_ID_Click
        AddHandler Me.GET_DATA.Click, AddressOf Me.GET_DATA_Click
        AddHandler Me.SET_DATA.Click, AddressOf Me.SET_DATA_Click
        AddHandler Me.GET_MAX_NT_USER.Click, AddressOf Me.GET_MAX_NT_USER_Click
        AddHandler Me.GET_NT_USER.Click, AddressOf Me.GET_NT_USER_Click
        AddHandler Me.SET_NT_USER.Click, AddressOf Me.SET_NT_USER_Click
        AddHandler Me.GET_TIMER.Click, AddressOf Me.GET_TIMER_Click
        AddHandler Me.SET_TIMER.Click, AddressOf Me.SET_TIMER_Click
        AddHandler Me.GET_COUNTER.Click, AddressOf Me.GET_COUNTER_Click
        AddHandler Me.SET_COUNTER.Click, AddressOf Me.SET_COUNTER_Click
        AddHandler Me.NEXT_TINY_HID.Click, AddressOf Me.NEXT_TINY_HID_Click
        AddHandler Me.GET_ERROR_HID2.Click, AddressOf Me.GET_ERROR_HID2_Click
        AddHandler Me.ENABLE_AUTO_CHECK_HID.Click, AddressOf Me.ENABLE_AUTO_CHECK_HID_Click
        AddHandler Me.DESABLE_AUTO_CHECK_HID.Click, AddressOf Me.DESABLE_AUTO_CHECK_HID_Click
        AddHandler Me.SET_SERVER_IP.Click, AddressOf Me.SET_SERVER_IP_Click
        AddHandler Me.NETWORK_INIT.Click, AddressOf Me.NETWORK_INIT_Click
        AddHandler Me.tabControl1.Click, AddressOf Me.tabControl1_Click
    End Sub

    Private WithEvents SET_DATA_HID As System.Windows.Forms.Button
    Private WithEvents SET_NT_USER_HID As System.Windows.Forms.Button
    Private WithEvents SET_TIMER_HID As System.Windows.Forms.Button
    Private WithEvents SET_COUNTER_HID As System.Windows.Forms.Button
    Private WithEvents EDIT_COUNTER_HID As System.Windows.Forms.TextBox
    Private WithEvents EDIT_TIMER_HID As System.Windows.Forms.TextBox
    Private WithEvents EDIT_NT_USER_HID As System.Windows.Forms.TextBox
    Private WithEvents EDIT_SERIAL_NBR_HID As System.Windows.Forms.TextBox
    Private WithEvents EDIT_DATA_PARTITION_HID As System.Windows.Forms.TextBox
    Private WithEvents GET_SERIAL_NBR_HID As System.Windows.Forms.Button
    Private WithEvents GET_SPECIAL_ID_HID As System.Windows.Forms.Button
    Private WithEvents GET_DATA_HID As System.Windows.Forms.Button
    Private WithEvents GET_MAX_NT_USER_HID As System.Windows.Forms.Button
    Private WithEvents GET_NT_USER_HID As System.Windows.Forms.Button
    Private WithEvents GET_TIMER_HID As System.Windows.Forms.Button
    Private WithEvents GET_COUNTER_HID As System.Windows.Forms.Button
    Private WithEvents EDIT_ERROR_NBR_HID As System.Windows.Forms.TextBox
    Private WithEvents GET_ERROR_HID As System.Windows.Forms.Button
    Private WithEvents FIRST_TINY_HID As System.Windows.Forms.Button
    Private WithEvents EDIT_USER_KEY_HID As System.Windows.Forms.TextBox
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents textBox14 As System.Windows.Forms.TextBox
    Private WithEvents textBox15 As System.Windows.Forms.TextBox
    Private WithEvents tabPage3 As System.Windows.Forms.TabPage
    Private WithEvents groupBox8 As System.Windows.Forms.GroupBox
    Private WithEvents NET_PM4 As System.Windows.Forms.Label
    Private WithEvents NET_PM2 As System.Windows.Forms.Label
    Private WithEvents NET_PM As System.Windows.Forms.Label
    Private WithEvents EDIT_SERVER_IP As System.Windows.Forms.TextBox
    Private WithEvents EDIT_SPECIAL_ID_NET As System.Windows.Forms.TextBox
    Private WithEvents EDIT_SERIAL_NBR_NET As System.Windows.Forms.TextBox
    Private WithEvents groupBox9 As System.Windows.Forms.GroupBox
    Private WithEvents ERR_FOR_SETTING_NET As System.Windows.Forms.Label
    Private WithEvents SET_DATA_NET As System.Windows.Forms.Button
    Private WithEvents SET_TIMER_NET As System.Windows.Forms.Button
    Private WithEvents SET_COUNTER_NET As System.Windows.Forms.Button
    Private WithEvents EDIT_COUNTER_NET As System.Windows.Forms.TextBox
    Private WithEvents EDIT_TIMER_NET As System.Windows.Forms.TextBox
    Private WithEvents EDIT_NT_USER_NET As System.Windows.Forms.TextBox
    Private WithEvents EDIT_MAX_NT_USER_NET As System.Windows.Forms.TextBox
    Private WithEvents EDIT_DATA_NET As System.Windows.Forms.TextBox
    Private WithEvents GET_SERIAL_NBR_NET As System.Windows.Forms.Button
    Private WithEvents GET_SPECIAL_ID_NET As System.Windows.Forms.Button
    Private WithEvents GET_DATA_NET As System.Windows.Forms.Button
    Private WithEvents GET_MAX_NT_USER_NET As System.Windows.Forms.Button
    Private WithEvents GET_NT_USER_NET As System.Windows.Forms.Button
    Private WithEvents GET_TIMER_NET As System.Windows.Forms.Button
    Private WithEvents GET_COUNTER_NET As System.Windows.Forms.Button
    Private WithEvents EDIT_ERROR_NBR_NET2 As System.Windows.Forms.TextBox
    Private WithEvents GET_ERROR_NET2 As System.Windows.Forms.Button
    Private WithEvents SHOW_INFO_NET As System.Windows.Forms.Button
    Private WithEvents SET_USER_KEY_NET As System.Windows.Forms.Button
    Private WithEvents EDIT_USER_KEY_NET As System.Windows.Forms.TextBox
    Private WithEvents NET_PM3 As System.Windows.Forms.Label
    Private WithEvents EDIT_ERROR_NBR_NET As System.Windows.Forms.TextBox
    Private WithEvents INITIALIZE As System.Windows.Forms.Button
    Private WithEvents GET_TINY_ERR As System.Windows.Forms.Button
    Private WithEvents SET_USER_KEY As System.Windows.Forms.Button
    Private WithEvents SHOW_INFO As System.Windows.Forms.Button
    Private WithEvents GET_ERROR2 As System.Windows.Forms.Button
    Private WithEvents GET_SERIAL_NBR As System.Windows.Forms.Button
    Private WithEvents GET_SPECIAL_ID As System.Windows.Forms.Button
    Private WithEvents GET_DATA As System.Windows.Forms.Button
    Private WithEvents SET_DATA As System.Windows.Forms.Button
    Private WithEvents GET_MAX_NT_USER As System.Windows.Forms.Button
    Private WithEvents GET_NT_USER As System.Windows.Forms.Button
    Private WithEvents SET_NT_USER As System.Windows.Forms.Button
    Private WithEvents GET_TIMER As System.Windows.Forms.Button
    Private WithEvents SET_TIMER As System.Windows.Forms.Button
    Private WithEvents GET_COUNTER As System.Windows.Forms.Button
    Private WithEvents SET_COUNTER As System.Windows.Forms.Button
    Private WithEvents NEXT_TINY_HID As System.Windows.Forms.Button
    Private WithEvents GET_ERROR_HID2 As System.Windows.Forms.Button
    Private WithEvents ENABLE_AUTO_CHECK_HID As System.Windows.Forms.Button
    Private WithEvents DESABLE_AUTO_CHECK_HID As System.Windows.Forms.Button
    Private WithEvents SET_SERVER_IP As System.Windows.Forms.Button
    Private WithEvents NETWORK_INIT As System.Windows.Forms.Button
    Private WithEvents EDIT_ERROR_NBR As System.Windows.Forms.TextBox
    Private WithEvents EDIT_USER_KEY As System.Windows.Forms.TextBox
    Private WithEvents EDIT_ERROR_NBR2 As System.Windows.Forms.TextBox
    Private WithEvents EDIT_SERIAL_NBR As System.Windows.Forms.TextBox
    Private WithEvents EDIT_SPECIAL_ID As System.Windows.Forms.TextBox
    Private WithEvents EDIT_DATA_PARTITION As System.Windows.Forms.TextBox
    Private WithEvents EDIT_MAX_NT_USER As System.Windows.Forms.TextBox
    Private WithEvents EDIT_NT_USER As System.Windows.Forms.TextBox
    Private WithEvents EDIT_TIMER As System.Windows.Forms.TextBox
    Private WithEvents EDIT_COUNTER As System.Windows.Forms.TextBox
    Private WithEvents EDIT_ERROR_NBR_HID2 As System.Windows.Forms.TextBox
    Private WithEvents EDIT_SPECIAL_ID_HID As System.Windows.Forms.TextBox
    Private WithEvents EDIT_MAX_NT_USER_HID As System.Windows.Forms.TextBox
    Private WithEvents MSG As System.Windows.Forms.Label
    Private WithEvents MSG2 As System.Windows.Forms.Label
    Private WithEvents MSG3 As System.Windows.Forms.Label
    Private WithEvents ERR_FOR_SETTING As System.Windows.Forms.Label
    Private WithEvents PM2 As System.Windows.Forms.Label
    Private WithEvents PM3 As System.Windows.Forms.Label
    Private WithEvents tabControl1 As System.Windows.Forms.TabControl
    Private WithEvents tabPage1 As System.Windows.Forms.TabPage
    Private WithEvents tabPage2 As System.Windows.Forms.TabPage

End Class
