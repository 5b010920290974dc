Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.TextBox_Cell = New System.Windows.Forms.TextBox()
        Me.GroupBox_Chk_GRN_Updates = New System.Windows.Forms.GroupBox()
        Me.Label_Grain_Error1 = New System.Windows.Forms.Label()
        Me.Label_Grain_Checking = New System.Windows.Forms.Label()
        Me.PictureBox_Sat = New System.Windows.Forms.PictureBox()
        Me.Button_Grain = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_Grain_Current = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox_Date = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_Serial = New System.Windows.Forms.TextBox()
        Me.TextBox_Software_Current = New System.Windows.Forms.TextBox()
        Me.Button_SFT_Update = New System.Windows.Forms.Button()
        Me.GroupBox_Diag = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox_On = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Down = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Up = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Left = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Right = New System.Windows.Forms.PictureBox()
        Me.TextBox_Temp_Ref = New System.Windows.Forms.TextBox()
        Me.TextBox_High_Ref = New System.Windows.Forms.TextBox()
        Me.TextBox_High_Offset = New System.Windows.Forms.TextBox()
        Me.TextBox_Open_Ref = New System.Windows.Forms.TextBox()
        Me.TextBox_Open_Offset = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_backbat = New System.Windows.Forms.TextBox()
        Me.TextBox_sysbat = New System.Windows.Forms.TextBox()
        Me.TextBox_celltemp = New System.Windows.Forms.TextBox()
        Me.TextBox_Cellref = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_Celladj = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox_Center = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Overlay = New System.Windows.Forms.PictureBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.DataGridView_Grain = New System.Windows.Forms.DataGridView()
        Me.ENABLED_GRN = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NUMBER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Grain = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Times = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Calibration = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Average = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox_First = New System.Windows.Forms.TextBox()
        Me.TextBox_Last = New System.Windows.Forms.TextBox()
        Me.Button_Name = New System.Windows.Forms.Button()
        Me.GroupBox_Property = New System.Windows.Forms.GroupBox()
        Me.Button_name_clear = New System.Windows.Forms.Button()
        Me.Label_personal_status = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.Connect_tab = New System.Windows.Forms.TabPage()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox_Connect = New System.Windows.Forms.GroupBox()
        Me.TextBox_USB = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Personal_tab = New System.Windows.Forms.TabPage()
        Me.Label_work_per = New System.Windows.Forms.Label()
        Me.PictureBox_work_per = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Grain_tab = New System.Windows.Forms.TabPage()
        Me.GroupBox_Grain_Update = New System.Windows.Forms.GroupBox()
        Me.Label_grain_Status = New System.Windows.Forms.Label()
        Me.ProgressBar_Grain_Update = New System.Windows.Forms.ProgressBar()
        Me.Label_grain_update_msg = New System.Windows.Forms.Label()
        Me.Button_grain_update_ok = New System.Windows.Forms.Button()
        Me.Label_Grain_update_options = New System.Windows.Forms.Label()
        Me.Button_Grain_update_cancel = New System.Windows.Forms.Button()
        Me.Button_grain_update = New System.Windows.Forms.Button()
        Me.GroupBox_Grain_Warning = New System.Windows.Forms.GroupBox()
        Me.Label_Grain_Warn_Important = New System.Windows.Forms.Label()
        Me.Label_grain_warning_message = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Button_Grain_Warn_Cancel = New System.Windows.Forms.Button()
        Me.Button_Grain_Warn_Ok = New System.Windows.Forms.Button()
        Me.GroupBox_Grain_information = New System.Windows.Forms.GroupBox()
        Me.Button_Grain_Ok = New System.Windows.Forms.Button()
        Me.Label_Grain_Update = New System.Windows.Forms.Label()
        Me.TextBox_Grain_Latest = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button_Grain_No = New System.Windows.Forms.Button()
        Me.Button_Grain_Yes = New System.Windows.Forms.Button()
        Me.Software_tab = New System.Windows.Forms.TabPage()
        Me.GroupBox_Soft_information = New System.Windows.Forms.GroupBox()
        Me.Label_Soft_update = New System.Windows.Forms.Label()
        Me.Button_Soft_Ok = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox_Software_Latest = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button_Soft_No = New System.Windows.Forms.Button()
        Me.Button_Soft_Yes = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GroupBox_CHK_Soft_Updates = New System.Windows.Forms.GroupBox()
        Me.Label_Soft_Error1 = New System.Windows.Forms.Label()
        Me.Label_Soft_checking = New System.Windows.Forms.Label()
        Me.Button_CHK_Soft = New System.Windows.Forms.Button()
        Me.PictureBox_Soft_Sat = New System.Windows.Forms.PictureBox()
        Me.GroupBox_Soft_Update = New System.Windows.Forms.GroupBox()
        Me.Button_SFT_Retry = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label_Soft_inst3 = New System.Windows.Forms.Label()
        Me.Label_Soft_inst2 = New System.Windows.Forms.Label()
        Me.Label_Soft_inst1 = New System.Windows.Forms.Label()
        Me.Label_Soft_Status = New System.Windows.Forms.Label()
        Me.Button_SFT_Ok = New System.Windows.Forms.Button()
        Me.Button_SFT_Cancel = New System.Windows.Forms.Button()
        Me.ProgressBar_Soft_update = New System.Windows.Forms.ProgressBar()
        Me.Graindata_tab = New System.Windows.Forms.TabPage()
        Me.Label_working = New System.Windows.Forms.Label()
        Me.PictureBox_gears = New System.Windows.Forms.PictureBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Diag_tab = New System.Windows.Forms.TabPage()
        Me.Label_service_number = New System.Windows.Forms.Label()
        Me.TextBox_SRV_number = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.TextBox_SFT_version = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox_GRN_version = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Timer_Grain_Check = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Software_Check = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_update_timeout = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TabControl_hidden = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Timer_working = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Diag = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_load = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_Chk_GRN_Updates.SuspendLayout()
        CType(Me.PictureBox_Sat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Diag.SuspendLayout()
        CType(Me.PictureBox_On, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Down, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Up, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Center, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Overlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Grain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Property.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.Connect_tab.SuspendLayout()
        Me.GroupBox_Connect.SuspendLayout()
        Me.Personal_tab.SuspendLayout()
        CType(Me.PictureBox_work_per, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grain_tab.SuspendLayout()
        Me.GroupBox_Grain_Update.SuspendLayout()
        Me.GroupBox_Grain_Warning.SuspendLayout()
        Me.GroupBox_Grain_information.SuspendLayout()
        Me.Software_tab.SuspendLayout()
        Me.GroupBox_Soft_information.SuspendLayout()
        Me.GroupBox_CHK_Soft_Updates.SuspendLayout()
        CType(Me.PictureBox_Soft_Sat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Soft_Update.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Graindata_tab.SuspendLayout()
        CType(Me.PictureBox_gears, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Diag_tab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_hidden.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox_Cell
        '
        Me.TextBox_Cell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cell.Location = New System.Drawing.Point(495, 37)
        Me.TextBox_Cell.Name = "TextBox_Cell"
        Me.TextBox_Cell.ReadOnly = True
        Me.TextBox_Cell.Size = New System.Drawing.Size(99, 22)
        Me.TextBox_Cell.TabIndex = 0
        '
        'GroupBox_Chk_GRN_Updates
        '
        Me.GroupBox_Chk_GRN_Updates.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Chk_GRN_Updates.Controls.Add(Me.Label_Grain_Error1)
        Me.GroupBox_Chk_GRN_Updates.Controls.Add(Me.Label_Grain_Checking)
        Me.GroupBox_Chk_GRN_Updates.Controls.Add(Me.PictureBox_Sat)
        Me.GroupBox_Chk_GRN_Updates.Controls.Add(Me.Button_Grain)
        Me.GroupBox_Chk_GRN_Updates.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Chk_GRN_Updates.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_Chk_GRN_Updates.Location = New System.Drawing.Point(6, 44)
        Me.GroupBox_Chk_GRN_Updates.Name = "GroupBox_Chk_GRN_Updates"
        Me.GroupBox_Chk_GRN_Updates.Size = New System.Drawing.Size(405, 157)
        Me.GroupBox_Chk_GRN_Updates.TabIndex = 5
        Me.GroupBox_Chk_GRN_Updates.TabStop = False
        Me.GroupBox_Chk_GRN_Updates.Text = "CHECK  FOR UPDATES "
        '
        'Label_Grain_Error1
        '
        Me.Label_Grain_Error1.AutoSize = True
        Me.Label_Grain_Error1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Grain_Error1.ForeColor = System.Drawing.Color.Black
        Me.Label_Grain_Error1.Location = New System.Drawing.Point(3, 114)
        Me.Label_Grain_Error1.Name = "Label_Grain_Error1"
        Me.Label_Grain_Error1.Size = New System.Drawing.Size(320, 30)
        Me.Label_Grain_Error1.TabIndex = 13
        Me.Label_Grain_Error1.Text = "There was a problem checking for updates. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click ""Che" & _
            "ck for Grain Scale Update"" to try again."
        '
        'Label_Grain_Checking
        '
        Me.Label_Grain_Checking.AutoSize = True
        Me.Label_Grain_Checking.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Grain_Checking.ForeColor = System.Drawing.Color.Black
        Me.Label_Grain_Checking.Location = New System.Drawing.Point(244, 82)
        Me.Label_Grain_Checking.Name = "Label_Grain_Checking"
        Me.Label_Grain_Checking.Size = New System.Drawing.Size(74, 17)
        Me.Label_Grain_Checking.TabIndex = 8
        Me.Label_Grain_Checking.Text = "Checking"
        '
        'PictureBox_Sat
        '
        Me.PictureBox_Sat.Image = My.Resources.Resources.Satellite
        Me.PictureBox_Sat.Location = New System.Drawing.Point(182, 41)
        Me.PictureBox_Sat.Name = "PictureBox_Sat"
        Me.PictureBox_Sat.Size = New System.Drawing.Size(56, 58)
        Me.PictureBox_Sat.TabIndex = 7
        Me.PictureBox_Sat.TabStop = False
        '
        'Button_Grain
        '
        Me.Button_Grain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Grain.ForeColor = System.Drawing.Color.Black
        Me.Button_Grain.Location = New System.Drawing.Point(6, 42)
        Me.Button_Grain.Name = "Button_Grain"
        Me.Button_Grain.Size = New System.Drawing.Size(158, 57)
        Me.Button_Grain.TabIndex = 6
        Me.Button_Grain.Text = "Check For  Grain Scale Updates"
        Me.Button_Grain.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(26, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Current Version"
        '
        'TextBox_Grain_Current
        '
        Me.TextBox_Grain_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Grain_Current.Location = New System.Drawing.Point(45, 50)
        Me.TextBox_Grain_Current.Name = "TextBox_Grain_Current"
        Me.TextBox_Grain_Current.Size = New System.Drawing.Size(84, 22)
        Me.TextBox_Grain_Current.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(166, 234)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 16)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Date"
        '
        'TextBox_Date
        '
        Me.TextBox_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Date.Location = New System.Drawing.Point(138, 253)
        Me.TextBox_Date.Name = "TextBox_Date"
        Me.TextBox_Date.ReadOnly = True
        Me.TextBox_Date.Size = New System.Drawing.Size(104, 22)
        Me.TextBox_Date.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(8, 234)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 16)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Serial Number"
        '
        'TextBox_Serial
        '
        Me.TextBox_Serial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Serial.Location = New System.Drawing.Point(10, 253)
        Me.TextBox_Serial.Name = "TextBox_Serial"
        Me.TextBox_Serial.ReadOnly = True
        Me.TextBox_Serial.Size = New System.Drawing.Size(104, 22)
        Me.TextBox_Serial.TabIndex = 13
        '
        'TextBox_Software_Current
        '
        Me.TextBox_Software_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Software_Current.Location = New System.Drawing.Point(45, 50)
        Me.TextBox_Software_Current.Name = "TextBox_Software_Current"
        Me.TextBox_Software_Current.Size = New System.Drawing.Size(84, 22)
        Me.TextBox_Software_Current.TabIndex = 7
        '
        'Button_SFT_Update
        '
        Me.Button_SFT_Update.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SFT_Update.ForeColor = System.Drawing.Color.Black
        Me.Button_SFT_Update.Location = New System.Drawing.Point(94, 109)
        Me.Button_SFT_Update.Name = "Button_SFT_Update"
        Me.Button_SFT_Update.Size = New System.Drawing.Size(75, 40)
        Me.Button_SFT_Update.TabIndex = 0
        Me.Button_SFT_Update.Text = "Update"
        Me.Button_SFT_Update.UseVisualStyleBackColor = True
        '
        'GroupBox_Diag
        '
        Me.GroupBox_Diag.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Diag.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox_Diag.Controls.Add(Me.Label7)
        Me.GroupBox_Diag.Controls.Add(Me.Label15)
        Me.GroupBox_Diag.Controls.Add(Me.Label20)
        Me.GroupBox_Diag.Controls.Add(Me.TextBox_Serial)
        Me.GroupBox_Diag.Controls.Add(Me.Label19)
        Me.GroupBox_Diag.Controls.Add(Me.Label18)
        Me.GroupBox_Diag.Controls.Add(Me.TextBox_Date)
        Me.GroupBox_Diag.Controls.Add(Me.Label17)
        Me.GroupBox_Diag.Controls.Add(Me.Label16)
        Me.GroupBox_Diag.Controls.Add(Me.PictureBox_On)
        Me.GroupBox_Diag.Controls.Add(Me.PictureBox_Down)
        Me.GroupBox_Diag.Controls.Add(Me.PictureBox_Up)
        Me.GroupBox_Diag.Controls.Add(Me.PictureBox_Left)
        Me.GroupBox_Diag.Controls.Add(Me.PictureBox_Right)
        Me.GroupBox_Diag.Controls.Add(Me.TextBox_Temp_Ref)
        Me.GroupBox_Diag.Controls.Add(Me.TextBox_High_Ref)
        Me.GroupBox_Diag.Controls.Add(Me.TextBox_High_Offset)
        Me.GroupBox_Diag.Controls.Add(Me.TextBox_Open_Ref)
        Me.GroupBox_Diag.Controls.Add(Me.TextBox_Open_Offset)
        Me.GroupBox_Diag.Controls.Add(Me.Label12)
        Me.GroupBox_Diag.Controls.Add(Me.Label11)
        Me.GroupBox_Diag.Controls.Add(Me.Label10)
        Me.GroupBox_Diag.Controls.Add(Me.Label9)
        Me.GroupBox_Diag.Controls.Add(Me.TextBox_backbat)
        Me.GroupBox_Diag.Controls.Add(Me.TextBox_sysbat)
        Me.GroupBox_Diag.Controls.Add(Me.TextBox_celltemp)
        Me.GroupBox_Diag.Controls.Add(Me.TextBox_Cellref)
        Me.GroupBox_Diag.Controls.Add(Me.Label8)
        Me.GroupBox_Diag.Controls.Add(Me.TextBox_Celladj)
        Me.GroupBox_Diag.Controls.Add(Me.Label1)
        Me.GroupBox_Diag.Controls.Add(Me.PictureBox_Center)
        Me.GroupBox_Diag.Controls.Add(Me.PictureBox_Overlay)
        Me.GroupBox_Diag.Controls.Add(Me.TextBox_Cell)
        Me.GroupBox_Diag.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_Diag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Diag.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_Diag.Location = New System.Drawing.Point(13, 76)
        Me.GroupBox_Diag.Name = "GroupBox_Diag"
        Me.GroupBox_Diag.Size = New System.Drawing.Size(890, 281)
        Me.GroupBox_Diag.TabIndex = 6
        Me.GroupBox_Diag.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(643, 154)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(69, 15)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "Temp Ref"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(643, 70)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 15)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "Open Ref"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(647, 127)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 15)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "High Ref"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(628, 42)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 15)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Open Offset"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(632, 99)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 15)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "High Offset"
        '
        'PictureBox_On
        '
        Me.PictureBox_On.Image = My.Resources.Resources.pwrbutton
        Me.PictureBox_On.Location = New System.Drawing.Point(51, 68)
        Me.PictureBox_On.Name = "PictureBox_On"
        Me.PictureBox_On.Size = New System.Drawing.Size(43, 46)
        Me.PictureBox_On.TabIndex = 30
        Me.PictureBox_On.TabStop = False
        Me.PictureBox_On.Visible = False
        '
        'PictureBox_Down
        '
        Me.PictureBox_Down.Image = My.Resources.Resources.dnbutton
        Me.PictureBox_Down.Location = New System.Drawing.Point(239, 164)
        Me.PictureBox_Down.Name = "PictureBox_Down"
        Me.PictureBox_Down.Size = New System.Drawing.Size(37, 19)
        Me.PictureBox_Down.TabIndex = 29
        Me.PictureBox_Down.TabStop = False
        Me.PictureBox_Down.Visible = False
        '
        'PictureBox_Up
        '
        Me.PictureBox_Up.Image = My.Resources.Resources.upbutton
        Me.PictureBox_Up.Location = New System.Drawing.Point(238, 67)
        Me.PictureBox_Up.Name = "PictureBox_Up"
        Me.PictureBox_Up.Size = New System.Drawing.Size(39, 21)
        Me.PictureBox_Up.TabIndex = 28
        Me.PictureBox_Up.TabStop = False
        Me.PictureBox_Up.Visible = False
        '
        'PictureBox_Left
        '
        Me.PictureBox_Left.Image = My.Resources.Resources.leftbutton
        Me.PictureBox_Left.Location = New System.Drawing.Point(182, 105)
        Me.PictureBox_Left.Name = "PictureBox_Left"
        Me.PictureBox_Left.Size = New System.Drawing.Size(26, 36)
        Me.PictureBox_Left.TabIndex = 27
        Me.PictureBox_Left.TabStop = False
        Me.PictureBox_Left.Visible = False
        '
        'PictureBox_Right
        '
        Me.PictureBox_Right.Image = My.Resources.Resources.rightbutton
        Me.PictureBox_Right.InitialImage = Nothing
        Me.PictureBox_Right.Location = New System.Drawing.Point(307, 106)
        Me.PictureBox_Right.Name = "PictureBox_Right"
        Me.PictureBox_Right.Size = New System.Drawing.Size(25, 36)
        Me.PictureBox_Right.TabIndex = 26
        Me.PictureBox_Right.TabStop = False
        Me.PictureBox_Right.Visible = False
        '
        'TextBox_Temp_Ref
        '
        Me.TextBox_Temp_Ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Temp_Ref.Location = New System.Drawing.Point(716, 149)
        Me.TextBox_Temp_Ref.Name = "TextBox_Temp_Ref"
        Me.TextBox_Temp_Ref.ReadOnly = True
        Me.TextBox_Temp_Ref.Size = New System.Drawing.Size(99, 22)
        Me.TextBox_Temp_Ref.TabIndex = 25
        '
        'TextBox_High_Ref
        '
        Me.TextBox_High_Ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_High_Ref.Location = New System.Drawing.Point(716, 121)
        Me.TextBox_High_Ref.Name = "TextBox_High_Ref"
        Me.TextBox_High_Ref.ReadOnly = True
        Me.TextBox_High_Ref.Size = New System.Drawing.Size(99, 22)
        Me.TextBox_High_Ref.TabIndex = 24
        '
        'TextBox_High_Offset
        '
        Me.TextBox_High_Offset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_High_Offset.Location = New System.Drawing.Point(716, 93)
        Me.TextBox_High_Offset.Name = "TextBox_High_Offset"
        Me.TextBox_High_Offset.ReadOnly = True
        Me.TextBox_High_Offset.Size = New System.Drawing.Size(99, 22)
        Me.TextBox_High_Offset.TabIndex = 23
        '
        'TextBox_Open_Ref
        '
        Me.TextBox_Open_Ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Open_Ref.Location = New System.Drawing.Point(716, 65)
        Me.TextBox_Open_Ref.Name = "TextBox_Open_Ref"
        Me.TextBox_Open_Ref.ReadOnly = True
        Me.TextBox_Open_Ref.Size = New System.Drawing.Size(99, 22)
        Me.TextBox_Open_Ref.TabIndex = 22
        '
        'TextBox_Open_Offset
        '
        Me.TextBox_Open_Offset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Open_Offset.Location = New System.Drawing.Point(716, 37)
        Me.TextBox_Open_Offset.Name = "TextBox_Open_Offset"
        Me.TextBox_Open_Offset.ReadOnly = True
        Me.TextBox_Open_Offset.Size = New System.Drawing.Size(99, 22)
        Me.TextBox_Open_Offset.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(398, 188)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 15)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Backlight Bat"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(411, 154)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 15)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "System Bat"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(431, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 15)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Cell Ref"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(417, 126)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 15)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Cell Temp"
        '
        'TextBox_backbat
        '
        Me.TextBox_backbat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_backbat.Location = New System.Drawing.Point(495, 183)
        Me.TextBox_backbat.Name = "TextBox_backbat"
        Me.TextBox_backbat.ReadOnly = True
        Me.TextBox_backbat.Size = New System.Drawing.Size(99, 22)
        Me.TextBox_backbat.TabIndex = 16
        '
        'TextBox_sysbat
        '
        Me.TextBox_sysbat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_sysbat.Location = New System.Drawing.Point(495, 152)
        Me.TextBox_sysbat.Name = "TextBox_sysbat"
        Me.TextBox_sysbat.ReadOnly = True
        Me.TextBox_sysbat.Size = New System.Drawing.Size(99, 22)
        Me.TextBox_sysbat.TabIndex = 15
        '
        'TextBox_celltemp
        '
        Me.TextBox_celltemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_celltemp.Location = New System.Drawing.Point(495, 124)
        Me.TextBox_celltemp.Name = "TextBox_celltemp"
        Me.TextBox_celltemp.ReadOnly = True
        Me.TextBox_celltemp.Size = New System.Drawing.Size(99, 22)
        Me.TextBox_celltemp.TabIndex = 14
        '
        'TextBox_Cellref
        '
        Me.TextBox_Cellref.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cellref.Location = New System.Drawing.Point(495, 96)
        Me.TextBox_Cellref.Name = "TextBox_Cellref"
        Me.TextBox_Cellref.ReadOnly = True
        Me.TextBox_Cellref.Size = New System.Drawing.Size(99, 22)
        Me.TextBox_Cellref.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(414, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 15)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Cell Adjust"
        '
        'TextBox_Celladj
        '
        Me.TextBox_Celladj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Celladj.Location = New System.Drawing.Point(495, 65)
        Me.TextBox_Celladj.Name = "TextBox_Celladj"
        Me.TextBox_Celladj.ReadOnly = True
        Me.TextBox_Celladj.Size = New System.Drawing.Size(99, 22)
        Me.TextBox_Celladj.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(457, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Cell"
        '
        'PictureBox_Center
        '
        Me.PictureBox_Center.Image = My.Resources.Resources.cenbutton
        Me.PictureBox_Center.Location = New System.Drawing.Point(233, 111)
        Me.PictureBox_Center.Name = "PictureBox_Center"
        Me.PictureBox_Center.Size = New System.Drawing.Size(45, 29)
        Me.PictureBox_Center.TabIndex = 4
        Me.PictureBox_Center.TabStop = False
        Me.PictureBox_Center.Visible = False
        '
        'PictureBox_Overlay
        '
        Me.PictureBox_Overlay.Image = My.Resources.Resources.Buttons
        Me.PictureBox_Overlay.Location = New System.Drawing.Point(11, 15)
        Me.PictureBox_Overlay.Name = "PictureBox_Overlay"
        Me.PictureBox_Overlay.Size = New System.Drawing.Size(361, 202)
        Me.PictureBox_Overlay.TabIndex = 3
        Me.PictureBox_Overlay.TabStop = False
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Black
        Me.Button20.Location = New System.Drawing.Point(683, 363)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(144, 56)
        Me.Button20.TabIndex = 35
        Me.Button20.Text = "Connect to  Customer Service"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'DataGridView_Grain
        '
        Me.DataGridView_Grain.AllowUserToAddRows = False
        Me.DataGridView_Grain.AllowUserToDeleteRows = False
        Me.DataGridView_Grain.AllowUserToOrderColumns = True
        Me.DataGridView_Grain.AllowUserToResizeColumns = False
        Me.DataGridView_Grain.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Grain.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_Grain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Grain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ENABLED_GRN, Me.NUMBER, Me.Grain, Me.Times, Me.Calibration, Me.Average})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Grain.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView_Grain.Location = New System.Drawing.Point(18, 47)
        Me.DataGridView_Grain.Name = "DataGridView_Grain"
        Me.DataGridView_Grain.RowHeadersVisible = False
        Me.DataGridView_Grain.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView_Grain.Size = New System.Drawing.Size(540, 323)
        Me.DataGridView_Grain.TabIndex = 8
        '
        'ENABLED_GRN
        '
        Me.ENABLED_GRN.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ENABLED_GRN.HeaderText = "ENABLED"
        Me.ENABLED_GRN.Name = "ENABLED_GRN"
        Me.ENABLED_GRN.Width = 76
        '
        'NUMBER
        '
        Me.NUMBER.HeaderText = "NUMBER"
        Me.NUMBER.Name = "NUMBER"
        Me.NUMBER.ReadOnly = True
        Me.NUMBER.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NUMBER.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NUMBER.Visible = False
        '
        'Grain
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grain.DefaultCellStyle = DataGridViewCellStyle2
        Me.Grain.HeaderText = "GRAIN"
        Me.Grain.Name = "Grain"
        Me.Grain.ReadOnly = True
        Me.Grain.Width = 155
        '
        'Times
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Times.DefaultCellStyle = DataGridViewCellStyle3
        Me.Times.HeaderText = "TIMES TESTED"
        Me.Times.Name = "Times"
        Me.Times.ReadOnly = True
        '
        'Calibration
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Calibration.DefaultCellStyle = DataGridViewCellStyle4
        Me.Calibration.HeaderText = "CALIBRATION"
        Me.Calibration.Name = "Calibration"
        Me.Calibration.ReadOnly = True
        Me.Calibration.Width = 110
        '
        'Average
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Average.DefaultCellStyle = DataGridViewCellStyle5
        Me.Average.HeaderText = "AVERAGE"
        Me.Average.Name = "Average"
        Me.Average.ReadOnly = True
        Me.Average.Width = 75
        '
        'TextBox_First
        '
        Me.TextBox_First.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_First.Location = New System.Drawing.Point(14, 52)
        Me.TextBox_First.MaxLength = 16
        Me.TextBox_First.Name = "TextBox_First"
        Me.TextBox_First.Size = New System.Drawing.Size(143, 21)
        Me.TextBox_First.TabIndex = 9
        '
        'TextBox_Last
        '
        Me.TextBox_Last.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Last.Location = New System.Drawing.Point(14, 94)
        Me.TextBox_Last.MaxLength = 16
        Me.TextBox_Last.Name = "TextBox_Last"
        Me.TextBox_Last.Size = New System.Drawing.Size(143, 21)
        Me.TextBox_Last.TabIndex = 10
        '
        'Button_Name
        '
        Me.Button_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Name.ForeColor = System.Drawing.Color.Black
        Me.Button_Name.Location = New System.Drawing.Point(37, 121)
        Me.Button_Name.Name = "Button_Name"
        Me.Button_Name.Size = New System.Drawing.Size(87, 24)
        Me.Button_Name.TabIndex = 11
        Me.Button_Name.Text = "Update"
        Me.Button_Name.UseVisualStyleBackColor = True
        '
        'GroupBox_Property
        '
        Me.GroupBox_Property.Controls.Add(Me.Button_name_clear)
        Me.GroupBox_Property.Controls.Add(Me.Label_personal_status)
        Me.GroupBox_Property.Controls.Add(Me.Label14)
        Me.GroupBox_Property.Controls.Add(Me.Label13)
        Me.GroupBox_Property.Controls.Add(Me.Button_Name)
        Me.GroupBox_Property.Controls.Add(Me.TextBox_Last)
        Me.GroupBox_Property.Controls.Add(Me.TextBox_First)
        Me.GroupBox_Property.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Property.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_Property.Location = New System.Drawing.Point(20, 125)
        Me.GroupBox_Property.Name = "GroupBox_Property"
        Me.GroupBox_Property.Size = New System.Drawing.Size(171, 200)
        Me.GroupBox_Property.TabIndex = 12
        Me.GroupBox_Property.TabStop = False
        Me.GroupBox_Property.Text = "PROPERTY OF:"
        '
        'Button_name_clear
        '
        Me.Button_name_clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_name_clear.ForeColor = System.Drawing.Color.Black
        Me.Button_name_clear.Location = New System.Drawing.Point(26, 154)
        Me.Button_name_clear.Name = "Button_name_clear"
        Me.Button_name_clear.Size = New System.Drawing.Size(120, 24)
        Me.Button_name_clear.TabIndex = 15
        Me.Button_name_clear.Text = "Clear Name"
        Me.Button_name_clear.UseVisualStyleBackColor = True
        '
        'Label_personal_status
        '
        Me.Label_personal_status.AutoSize = True
        Me.Label_personal_status.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_personal_status.ForeColor = System.Drawing.Color.Black
        Me.Label_personal_status.Location = New System.Drawing.Point(11, 154)
        Me.Label_personal_status.Name = "Label_personal_status"
        Me.Label_personal_status.Size = New System.Drawing.Size(0, 15)
        Me.Label_personal_status.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(41, 76)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 15)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "LAST NAME"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(41, 34)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 15)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "FIRST NAME"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(202, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(169, 16)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Grain Scale Information"
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.Connect_tab)
        Me.TabControl.Controls.Add(Me.Personal_tab)
        Me.TabControl.Controls.Add(Me.Grain_tab)
        Me.TabControl.Controls.Add(Me.Software_tab)
        Me.TabControl.Controls.Add(Me.Graindata_tab)
        Me.TabControl.Controls.Add(Me.Diag_tab)
        Me.TabControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.Location = New System.Drawing.Point(8, 8)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(925, 458)
        Me.TabControl.TabIndex = 14
        '
        'Connect_tab
        '
        Me.Connect_tab.BackColor = System.Drawing.SystemColors.Control
        Me.Connect_tab.Controls.Add(Me.Label33)
        Me.Connect_tab.Controls.Add(Me.Label32)
        Me.Connect_tab.Controls.Add(Me.Label2)
        Me.Connect_tab.Controls.Add(Me.GroupBox_Connect)
        Me.Connect_tab.Controls.Add(Me.Label26)
        Me.Connect_tab.Controls.Add(Me.Label27)
        Me.Connect_tab.Controls.Add(Me.Label22)
        Me.Connect_tab.Controls.Add(Me.Label21)
        Me.Connect_tab.Location = New System.Drawing.Point(4, 24)
        Me.Connect_tab.Name = "Connect_tab"
        Me.Connect_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.Connect_tab.Size = New System.Drawing.Size(917, 430)
        Me.Connect_tab.TabIndex = 0
        Me.Connect_tab.Text = "Connection"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(244, 292)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(494, 15)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "If the conection status is ""Device Disconnected!"" simply reconnect the tester."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(244, 317)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(620, 15)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "If the conection status is ""Waiting for Device!"" Refer to the Connection instruc" & _
            "tions and try again."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(244, 268)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(655, 15)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "If the conection status is ""Device Connected!"" the tester is connected and the s" & _
            "oftware is ready to use."
        '
        'GroupBox_Connect
        '
        Me.GroupBox_Connect.Controls.Add(Me.TextBox_USB)
        Me.GroupBox_Connect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Connect.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_Connect.Location = New System.Drawing.Point(39, 237)
        Me.GroupBox_Connect.Name = "GroupBox_Connect"
        Me.GroupBox_Connect.Size = New System.Drawing.Size(199, 116)
        Me.GroupBox_Connect.TabIndex = 14
        Me.GroupBox_Connect.TabStop = False
        Me.GroupBox_Connect.Text = "CONNECTION STATUS"
        '
        'TextBox_USB
        '
        Me.TextBox_USB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_USB.Location = New System.Drawing.Point(18, 48)
        Me.TextBox_USB.Name = "TextBox_USB"
        Me.TextBox_USB.Size = New System.Drawing.Size(169, 22)
        Me.TextBox_USB.TabIndex = 1
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(36, 102)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(309, 15)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "3) Wait for the tester to connect to the software."
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(36, 75)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(152, 15)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "2) Power on the tester."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(36, 50)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(371, 15)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "1) Connect the USB cable to the computer and the tester."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(36, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(170, 17)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Connection Instruction"
        '
        'Personal_tab
        '
        Me.Personal_tab.BackColor = System.Drawing.SystemColors.Control
        Me.Personal_tab.Controls.Add(Me.Label_work_per)
        Me.Personal_tab.Controls.Add(Me.PictureBox_work_per)
        Me.Personal_tab.Controls.Add(Me.Label28)
        Me.Personal_tab.Controls.Add(Me.Label3)
        Me.Personal_tab.Controls.Add(Me.Label24)
        Me.Personal_tab.Controls.Add(Me.Label23)
        Me.Personal_tab.Controls.Add(Me.Label29)
        Me.Personal_tab.Controls.Add(Me.GroupBox_Property)
        Me.Personal_tab.Location = New System.Drawing.Point(4, 24)
        Me.Personal_tab.Name = "Personal_tab"
        Me.Personal_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.Personal_tab.Size = New System.Drawing.Size(917, 430)
        Me.Personal_tab.TabIndex = 2
        Me.Personal_tab.Text = "Personalize"
        '
        'Label_work_per
        '
        Me.Label_work_per.AutoSize = True
        Me.Label_work_per.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_work_per.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label_work_per.Location = New System.Drawing.Point(209, 180)
        Me.Label_work_per.Name = "Label_work_per"
        Me.Label_work_per.Size = New System.Drawing.Size(85, 16)
        Me.Label_work_per.TabIndex = 23
        Me.Label_work_per.Text = "Working....."
        '
        'PictureBox_work_per
        '
        Me.PictureBox_work_per.Image = My.Resources.Resources.three_gears_turning
        Me.PictureBox_work_per.Location = New System.Drawing.Point(212, 205)
        Me.PictureBox_work_per.Name = "PictureBox_work_per"
        Me.PictureBox_work_per.Size = New System.Drawing.Size(162, 83)
        Me.PictureBox_work_per.TabIndex = 19
        Me.PictureBox_work_per.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(17, 49)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(381, 15)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "Click ""Clear Name"" to clear the First and Last name boxes."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 340)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(450, 15)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "* This information will be displayed when the tester is first turned on. "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(17, 95)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(558, 15)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "Each box can contain up to 16 characters  and can only be spaces, letters or numb" & _
            "ers."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(17, 71)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(519, 15)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "Enter your information in the First and Last name boxes below and click Update."
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(17, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(209, 17)
        Me.Label29.TabIndex = 13
        Me.Label29.Text = "Personalization Instructions"
        '
        'Grain_tab
        '
        Me.Grain_tab.BackColor = System.Drawing.SystemColors.Control
        Me.Grain_tab.Controls.Add(Me.GroupBox_Grain_Update)
        Me.Grain_tab.Controls.Add(Me.GroupBox_Grain_Warning)
        Me.Grain_tab.Controls.Add(Me.GroupBox_Grain_information)
        Me.Grain_tab.Controls.Add(Me.GroupBox_Chk_GRN_Updates)
        Me.Grain_tab.Location = New System.Drawing.Point(4, 24)
        Me.Grain_tab.Name = "Grain_tab"
        Me.Grain_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.Grain_tab.Size = New System.Drawing.Size(917, 430)
        Me.Grain_tab.TabIndex = 3
        Me.Grain_tab.Text = "Grain Scale Updates"
        '
        'GroupBox_Grain_Update
        '
        Me.GroupBox_Grain_Update.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Grain_Update.Controls.Add(Me.Label_grain_Status)
        Me.GroupBox_Grain_Update.Controls.Add(Me.ProgressBar_Grain_Update)
        Me.GroupBox_Grain_Update.Controls.Add(Me.Label_grain_update_msg)
        Me.GroupBox_Grain_Update.Controls.Add(Me.Button_grain_update_ok)
        Me.GroupBox_Grain_Update.Controls.Add(Me.Label_Grain_update_options)
        Me.GroupBox_Grain_Update.Controls.Add(Me.Button_Grain_update_cancel)
        Me.GroupBox_Grain_Update.Controls.Add(Me.Button_grain_update)
        Me.GroupBox_Grain_Update.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Grain_Update.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_Grain_Update.Location = New System.Drawing.Point(451, 44)
        Me.GroupBox_Grain_Update.Name = "GroupBox_Grain_Update"
        Me.GroupBox_Grain_Update.Size = New System.Drawing.Size(419, 171)
        Me.GroupBox_Grain_Update.TabIndex = 15
        Me.GroupBox_Grain_Update.TabStop = False
        Me.GroupBox_Grain_Update.Text = "GRAIN SCALE UPDATE"
        '
        'Label_grain_Status
        '
        Me.Label_grain_Status.AutoSize = True
        Me.Label_grain_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_grain_Status.ForeColor = System.Drawing.Color.Black
        Me.Label_grain_Status.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label_grain_Status.Location = New System.Drawing.Point(6, 148)
        Me.Label_grain_Status.Name = "Label_grain_Status"
        Me.Label_grain_Status.Size = New System.Drawing.Size(162, 17)
        Me.Label_grain_Status.TabIndex = 19
        Me.Label_grain_Status.Text = "UPDATE COMPLETE!"
        Me.Label_grain_Status.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ProgressBar_Grain_Update
        '
        Me.ProgressBar_Grain_Update.Location = New System.Drawing.Point(174, 143)
        Me.ProgressBar_Grain_Update.Maximum = 65535
        Me.ProgressBar_Grain_Update.Name = "ProgressBar_Grain_Update"
        Me.ProgressBar_Grain_Update.Size = New System.Drawing.Size(225, 22)
        Me.ProgressBar_Grain_Update.TabIndex = 19
        '
        'Label_grain_update_msg
        '
        Me.Label_grain_update_msg.AutoSize = True
        Me.Label_grain_update_msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_grain_update_msg.ForeColor = System.Drawing.Color.Black
        Me.Label_grain_update_msg.Location = New System.Drawing.Point(6, 64)
        Me.Label_grain_update_msg.Name = "Label_grain_update_msg"
        Me.Label_grain_update_msg.Size = New System.Drawing.Size(184, 15)
        Me.Label_grain_update_msg.TabIndex = 18
        Me.Label_grain_update_msg.Text = "Update Complete Click ""Ok"""
        '
        'Button_grain_update_ok
        '
        Me.Button_grain_update_ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_grain_update_ok.ForeColor = System.Drawing.Color.Black
        Me.Button_grain_update_ok.Location = New System.Drawing.Point(249, 92)
        Me.Button_grain_update_ok.Name = "Button_grain_update_ok"
        Me.Button_grain_update_ok.Size = New System.Drawing.Size(67, 34)
        Me.Button_grain_update_ok.TabIndex = 18
        Me.Button_grain_update_ok.Text = "Ok"
        Me.Button_grain_update_ok.UseVisualStyleBackColor = True
        '
        'Label_Grain_update_options
        '
        Me.Label_Grain_update_options.AutoSize = True
        Me.Label_Grain_update_options.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Grain_update_options.ForeColor = System.Drawing.Color.Black
        Me.Label_Grain_update_options.Location = New System.Drawing.Point(6, 19)
        Me.Label_Grain_update_options.Name = "Label_Grain_update_options"
        Me.Label_Grain_update_options.Size = New System.Drawing.Size(396, 45)
        Me.Label_Grain_update_options.TabIndex = 17
        Me.Label_Grain_update_options.Text = "Click ""Update"" to update the grain scales in the tester." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click ""Cancel"" to cancel the" & _
            " update to the tester." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do not power off or remove the USB cable durin" & _
            "g the update."
        '
        'Button_Grain_update_cancel
        '
        Me.Button_Grain_update_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Grain_update_cancel.ForeColor = System.Drawing.Color.Black
        Me.Button_Grain_update_cancel.Location = New System.Drawing.Point(176, 92)
        Me.Button_Grain_update_cancel.Name = "Button_Grain_update_cancel"
        Me.Button_Grain_update_cancel.Size = New System.Drawing.Size(67, 34)
        Me.Button_Grain_update_cancel.TabIndex = 13
        Me.Button_Grain_update_cancel.Text = "Cancel"
        Me.Button_Grain_update_cancel.UseVisualStyleBackColor = True
        '
        'Button_grain_update
        '
        Me.Button_grain_update.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_grain_update.ForeColor = System.Drawing.Color.Black
        Me.Button_grain_update.Location = New System.Drawing.Point(103, 92)
        Me.Button_grain_update.Name = "Button_grain_update"
        Me.Button_grain_update.Size = New System.Drawing.Size(67, 34)
        Me.Button_grain_update.TabIndex = 6
        Me.Button_grain_update.Text = "Update"
        Me.Button_grain_update.UseVisualStyleBackColor = True
        '
        'GroupBox_Grain_Warning
        '
        Me.GroupBox_Grain_Warning.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Grain_Warning.Controls.Add(Me.Label_Grain_Warn_Important)
        Me.GroupBox_Grain_Warning.Controls.Add(Me.Label_grain_warning_message)
        Me.GroupBox_Grain_Warning.Controls.Add(Me.Label35)
        Me.GroupBox_Grain_Warning.Controls.Add(Me.Button_Grain_Warn_Cancel)
        Me.GroupBox_Grain_Warning.Controls.Add(Me.Button_Grain_Warn_Ok)
        Me.GroupBox_Grain_Warning.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Grain_Warning.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_Grain_Warning.Location = New System.Drawing.Point(451, 234)
        Me.GroupBox_Grain_Warning.Name = "GroupBox_Grain_Warning"
        Me.GroupBox_Grain_Warning.Size = New System.Drawing.Size(399, 157)
        Me.GroupBox_Grain_Warning.TabIndex = 14
        Me.GroupBox_Grain_Warning.TabStop = False
        Me.GroupBox_Grain_Warning.Text = "GRAIN SCALE UPDATE WARNING"
        '
        'Label_Grain_Warn_Important
        '
        Me.Label_Grain_Warn_Important.AutoSize = True
        Me.Label_Grain_Warn_Important.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Grain_Warn_Important.ForeColor = System.Drawing.Color.Black
        Me.Label_Grain_Warn_Important.Location = New System.Drawing.Point(6, 18)
        Me.Label_Grain_Warn_Important.Name = "Label_Grain_Warn_Important"
        Me.Label_Grain_Warn_Important.Size = New System.Drawing.Size(81, 17)
        Me.Label_Grain_Warn_Important.TabIndex = 17
        Me.Label_Grain_Warn_Important.Text = "Important:"
        '
        'Label_grain_warning_message
        '
        Me.Label_grain_warning_message.AutoSize = True
        Me.Label_grain_warning_message.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_grain_warning_message.ForeColor = System.Drawing.Color.Black
        Me.Label_grain_warning_message.Location = New System.Drawing.Point(6, 48)
        Me.Label_grain_warning_message.Name = "Label_grain_warning_message"
        Me.Label_grain_warning_message.Size = New System.Drawing.Size(370, 60)
        Me.Label_grain_warning_message.TabIndex = 16
        Me.Label_grain_warning_message.Text = "Updates to the grains scales will remove Personalization" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " settings, all grain averages " & _
            "and user calibrations. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Continue?"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(15, 137)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(0, 17)
        Me.Label35.TabIndex = 14
        '
        'Button_Grain_Warn_Cancel
        '
        Me.Button_Grain_Warn_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Grain_Warn_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Button_Grain_Warn_Cancel.Location = New System.Drawing.Point(176, 111)
        Me.Button_Grain_Warn_Cancel.Name = "Button_Grain_Warn_Cancel"
        Me.Button_Grain_Warn_Cancel.Size = New System.Drawing.Size(67, 34)
        Me.Button_Grain_Warn_Cancel.TabIndex = 13
        Me.Button_Grain_Warn_Cancel.Text = "Cancel"
        Me.Button_Grain_Warn_Cancel.UseVisualStyleBackColor = True
        '
        'Button_Grain_Warn_Ok
        '
        Me.Button_Grain_Warn_Ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Grain_Warn_Ok.ForeColor = System.Drawing.Color.Black
        Me.Button_Grain_Warn_Ok.Location = New System.Drawing.Point(103, 111)
        Me.Button_Grain_Warn_Ok.Name = "Button_Grain_Warn_Ok"
        Me.Button_Grain_Warn_Ok.Size = New System.Drawing.Size(67, 34)
        Me.Button_Grain_Warn_Ok.TabIndex = 6
        Me.Button_Grain_Warn_Ok.Text = "Ok"
        Me.Button_Grain_Warn_Ok.UseVisualStyleBackColor = True
        '
        'GroupBox_Grain_information
        '
        Me.GroupBox_Grain_information.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Grain_information.Controls.Add(Me.Button_Grain_Ok)
        Me.GroupBox_Grain_information.Controls.Add(Me.Label_Grain_Update)
        Me.GroupBox_Grain_information.Controls.Add(Me.TextBox_Grain_Latest)
        Me.GroupBox_Grain_information.Controls.Add(Me.Label4)
        Me.GroupBox_Grain_information.Controls.Add(Me.Button_Grain_No)
        Me.GroupBox_Grain_information.Controls.Add(Me.Button_Grain_Yes)
        Me.GroupBox_Grain_information.Controls.Add(Me.Label6)
        Me.GroupBox_Grain_information.Controls.Add(Me.TextBox_Grain_Current)
        Me.GroupBox_Grain_information.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Grain_information.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_Grain_information.Location = New System.Drawing.Point(12, 232)
        Me.GroupBox_Grain_information.Name = "GroupBox_Grain_information"
        Me.GroupBox_Grain_information.Size = New System.Drawing.Size(399, 171)
        Me.GroupBox_Grain_information.TabIndex = 13
        Me.GroupBox_Grain_information.TabStop = False
        Me.GroupBox_Grain_information.Text = "GRAIN SCALE INFORMATION"
        '
        'Button_Grain_Ok
        '
        Me.Button_Grain_Ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Grain_Ok.ForeColor = System.Drawing.Color.Black
        Me.Button_Grain_Ok.Location = New System.Drawing.Point(191, 131)
        Me.Button_Grain_Ok.Name = "Button_Grain_Ok"
        Me.Button_Grain_Ok.Size = New System.Drawing.Size(67, 34)
        Me.Button_Grain_Ok.TabIndex = 15
        Me.Button_Grain_Ok.Text = "Ok"
        Me.Button_Grain_Ok.UseVisualStyleBackColor = True
        '
        'Label_Grain_Update
        '
        Me.Label_Grain_Update.AutoSize = True
        Me.Label_Grain_Update.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Grain_Update.ForeColor = System.Drawing.Color.Black
        Me.Label_Grain_Update.Location = New System.Drawing.Point(26, 101)
        Me.Label_Grain_Update.Name = "Label_Grain_Update"
        Me.Label_Grain_Update.Size = New System.Drawing.Size(0, 15)
        Me.Label_Grain_Update.TabIndex = 14
        '
        'TextBox_Grain_Latest
        '
        Me.TextBox_Grain_Latest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Grain_Latest.Location = New System.Drawing.Point(203, 50)
        Me.TextBox_Grain_Latest.Name = "TextBox_Grain_Latest"
        Me.TextBox_Grain_Latest.Size = New System.Drawing.Size(84, 22)
        Me.TextBox_Grain_Latest.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(190, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Latest Version"
        '
        'Button_Grain_No
        '
        Me.Button_Grain_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Grain_No.ForeColor = System.Drawing.Color.Black
        Me.Button_Grain_No.Location = New System.Drawing.Point(118, 131)
        Me.Button_Grain_No.Name = "Button_Grain_No"
        Me.Button_Grain_No.Size = New System.Drawing.Size(67, 34)
        Me.Button_Grain_No.TabIndex = 13
        Me.Button_Grain_No.Text = "No"
        Me.Button_Grain_No.UseVisualStyleBackColor = True
        '
        'Button_Grain_Yes
        '
        Me.Button_Grain_Yes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Grain_Yes.ForeColor = System.Drawing.Color.Black
        Me.Button_Grain_Yes.Location = New System.Drawing.Point(45, 131)
        Me.Button_Grain_Yes.Name = "Button_Grain_Yes"
        Me.Button_Grain_Yes.Size = New System.Drawing.Size(67, 34)
        Me.Button_Grain_Yes.TabIndex = 6
        Me.Button_Grain_Yes.Text = "Yes"
        Me.Button_Grain_Yes.UseVisualStyleBackColor = True
        '
        'Software_tab
        '
        Me.Software_tab.BackColor = System.Drawing.SystemColors.Control
        Me.Software_tab.Controls.Add(Me.GroupBox_Soft_information)
        Me.Software_tab.Controls.Add(Me.GroupBox_CHK_Soft_Updates)
        Me.Software_tab.Controls.Add(Me.GroupBox_Soft_Update)
        Me.Software_tab.Location = New System.Drawing.Point(4, 24)
        Me.Software_tab.Name = "Software_tab"
        Me.Software_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.Software_tab.Size = New System.Drawing.Size(917, 430)
        Me.Software_tab.TabIndex = 4
        Me.Software_tab.Text = "Software Updates"
        '
        'GroupBox_Soft_information
        '
        Me.GroupBox_Soft_information.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Soft_information.Controls.Add(Me.Label_Soft_update)
        Me.GroupBox_Soft_information.Controls.Add(Me.Button_Soft_Ok)
        Me.GroupBox_Soft_information.Controls.Add(Me.TextBox_Software_Current)
        Me.GroupBox_Soft_information.Controls.Add(Me.Label36)
        Me.GroupBox_Soft_information.Controls.Add(Me.TextBox_Software_Latest)
        Me.GroupBox_Soft_information.Controls.Add(Me.Label38)
        Me.GroupBox_Soft_information.Controls.Add(Me.Button_Soft_No)
        Me.GroupBox_Soft_information.Controls.Add(Me.Button_Soft_Yes)
        Me.GroupBox_Soft_information.Controls.Add(Me.Label39)
        Me.GroupBox_Soft_information.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Soft_information.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_Soft_information.Location = New System.Drawing.Point(15, 232)
        Me.GroupBox_Soft_information.Name = "GroupBox_Soft_information"
        Me.GroupBox_Soft_information.Size = New System.Drawing.Size(405, 171)
        Me.GroupBox_Soft_information.TabIndex = 14
        Me.GroupBox_Soft_information.TabStop = False
        Me.GroupBox_Soft_information.Text = "SOFTWARE INFORMATION"
        '
        'Label_Soft_update
        '
        Me.Label_Soft_update.AutoSize = True
        Me.Label_Soft_update.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Soft_update.ForeColor = System.Drawing.Color.Black
        Me.Label_Soft_update.Location = New System.Drawing.Point(26, 90)
        Me.Label_Soft_update.Name = "Label_Soft_update"
        Me.Label_Soft_update.Size = New System.Drawing.Size(0, 15)
        Me.Label_Soft_update.TabIndex = 16
        '
        'Button_Soft_Ok
        '
        Me.Button_Soft_Ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Soft_Ok.ForeColor = System.Drawing.Color.Black
        Me.Button_Soft_Ok.Location = New System.Drawing.Point(191, 123)
        Me.Button_Soft_Ok.Name = "Button_Soft_Ok"
        Me.Button_Soft_Ok.Size = New System.Drawing.Size(67, 34)
        Me.Button_Soft_Ok.TabIndex = 15
        Me.Button_Soft_Ok.Text = "Ok"
        Me.Button_Soft_Ok.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(16, 142)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(0, 15)
        Me.Label36.TabIndex = 14
        '
        'TextBox_Software_Latest
        '
        Me.TextBox_Software_Latest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Software_Latest.Location = New System.Drawing.Point(203, 50)
        Me.TextBox_Software_Latest.Name = "TextBox_Software_Latest"
        Me.TextBox_Software_Latest.Size = New System.Drawing.Size(84, 22)
        Me.TextBox_Software_Latest.TabIndex = 14
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(190, 31)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(107, 16)
        Me.Label38.TabIndex = 14
        Me.Label38.Text = "Latest Version"
        '
        'Button_Soft_No
        '
        Me.Button_Soft_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Soft_No.ForeColor = System.Drawing.Color.Black
        Me.Button_Soft_No.Location = New System.Drawing.Point(118, 123)
        Me.Button_Soft_No.Name = "Button_Soft_No"
        Me.Button_Soft_No.Size = New System.Drawing.Size(67, 34)
        Me.Button_Soft_No.TabIndex = 13
        Me.Button_Soft_No.Text = "No"
        Me.Button_Soft_No.UseVisualStyleBackColor = True
        '
        'Button_Soft_Yes
        '
        Me.Button_Soft_Yes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Soft_Yes.ForeColor = System.Drawing.Color.Black
        Me.Button_Soft_Yes.Location = New System.Drawing.Point(45, 123)
        Me.Button_Soft_Yes.Name = "Button_Soft_Yes"
        Me.Button_Soft_Yes.Size = New System.Drawing.Size(67, 34)
        Me.Button_Soft_Yes.TabIndex = 6
        Me.Button_Soft_Yes.Text = "Yes"
        Me.Button_Soft_Yes.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(26, 31)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(114, 16)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = "Current Version"
        '
        'GroupBox_CHK_Soft_Updates
        '
        Me.GroupBox_CHK_Soft_Updates.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_CHK_Soft_Updates.Controls.Add(Me.Label_Soft_Error1)
        Me.GroupBox_CHK_Soft_Updates.Controls.Add(Me.Label_Soft_checking)
        Me.GroupBox_CHK_Soft_Updates.Controls.Add(Me.Button_CHK_Soft)
        Me.GroupBox_CHK_Soft_Updates.Controls.Add(Me.PictureBox_Soft_Sat)
        Me.GroupBox_CHK_Soft_Updates.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_CHK_Soft_Updates.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_CHK_Soft_Updates.Location = New System.Drawing.Point(15, 47)
        Me.GroupBox_CHK_Soft_Updates.Name = "GroupBox_CHK_Soft_Updates"
        Me.GroupBox_CHK_Soft_Updates.Size = New System.Drawing.Size(405, 157)
        Me.GroupBox_CHK_Soft_Updates.TabIndex = 7
        Me.GroupBox_CHK_Soft_Updates.TabStop = False
        Me.GroupBox_CHK_Soft_Updates.Text = "CHECK  FOR UPDATES "
        '
        'Label_Soft_Error1
        '
        Me.Label_Soft_Error1.AutoSize = True
        Me.Label_Soft_Error1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Soft_Error1.ForeColor = System.Drawing.Color.Black
        Me.Label_Soft_Error1.Location = New System.Drawing.Point(3, 114)
        Me.Label_Soft_Error1.Name = "Label_Soft_Error1"
        Me.Label_Soft_Error1.Size = New System.Drawing.Size(308, 30)
        Me.Label_Soft_Error1.TabIndex = 13
        Me.Label_Soft_Error1.Text = "There was a problem checking for updates. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click ""Che" & _
            "ck for Software Updates"" to try again."
        '
        'Label_Soft_checking
        '
        Me.Label_Soft_checking.AutoSize = True
        Me.Label_Soft_checking.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Soft_checking.ForeColor = System.Drawing.Color.Black
        Me.Label_Soft_checking.Location = New System.Drawing.Point(244, 82)
        Me.Label_Soft_checking.Name = "Label_Soft_checking"
        Me.Label_Soft_checking.Size = New System.Drawing.Size(74, 17)
        Me.Label_Soft_checking.TabIndex = 8
        Me.Label_Soft_checking.Text = "Checking"
        '
        'Button_CHK_Soft
        '
        Me.Button_CHK_Soft.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CHK_Soft.ForeColor = System.Drawing.Color.Black
        Me.Button_CHK_Soft.Location = New System.Drawing.Point(6, 42)
        Me.Button_CHK_Soft.Name = "Button_CHK_Soft"
        Me.Button_CHK_Soft.Size = New System.Drawing.Size(158, 57)
        Me.Button_CHK_Soft.TabIndex = 6
        Me.Button_CHK_Soft.Text = "Check For Software Updates"
        Me.Button_CHK_Soft.UseVisualStyleBackColor = True
        '
        'PictureBox_Soft_Sat
        '
        Me.PictureBox_Soft_Sat.Image = My.Resources.Resources.Satellite
        Me.PictureBox_Soft_Sat.Location = New System.Drawing.Point(182, 33)
        Me.PictureBox_Soft_Sat.Name = "PictureBox_Soft_Sat"
        Me.PictureBox_Soft_Sat.Size = New System.Drawing.Size(56, 66)
        Me.PictureBox_Soft_Sat.TabIndex = 7
        Me.PictureBox_Soft_Sat.TabStop = False
        Me.PictureBox_Soft_Sat.Tag = ""
        '
        'GroupBox_Soft_Update
        '
        Me.GroupBox_Soft_Update.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_Soft_Update.Controls.Add(Me.Button_SFT_Retry)
        Me.GroupBox_Soft_Update.Controls.Add(Me.PictureBox1)
        Me.GroupBox_Soft_Update.Controls.Add(Me.Label25)
        Me.GroupBox_Soft_Update.Controls.Add(Me.Label_Soft_inst3)
        Me.GroupBox_Soft_Update.Controls.Add(Me.Label_Soft_inst2)
        Me.GroupBox_Soft_Update.Controls.Add(Me.Label_Soft_inst1)
        Me.GroupBox_Soft_Update.Controls.Add(Me.Label_Soft_Status)
        Me.GroupBox_Soft_Update.Controls.Add(Me.Button_SFT_Ok)
        Me.GroupBox_Soft_Update.Controls.Add(Me.Button_SFT_Cancel)
        Me.GroupBox_Soft_Update.Controls.Add(Me.ProgressBar_Soft_update)
        Me.GroupBox_Soft_Update.Controls.Add(Me.Button_SFT_Update)
        Me.GroupBox_Soft_Update.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Soft_Update.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_Soft_Update.Location = New System.Drawing.Point(451, 55)
        Me.GroupBox_Soft_Update.Name = "GroupBox_Soft_Update"
        Me.GroupBox_Soft_Update.Size = New System.Drawing.Size(449, 241)
        Me.GroupBox_Soft_Update.TabIndex = 6
        Me.GroupBox_Soft_Update.TabStop = False
        Me.GroupBox_Soft_Update.Text = "SOFTWARE UPDATE"
        '
        'Button_SFT_Retry
        '
        Me.Button_SFT_Retry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SFT_Retry.ForeColor = System.Drawing.Color.Black
        Me.Button_SFT_Retry.Location = New System.Drawing.Point(13, 109)
        Me.Button_SFT_Retry.Name = "Button_SFT_Retry"
        Me.Button_SFT_Retry.Size = New System.Drawing.Size(75, 40)
        Me.Button_SFT_Retry.TabIndex = 15
        Me.Button_SFT_Retry.Text = "Retry"
        Me.Button_SFT_Retry.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.cenbutton_trans
        Me.PictureBox1.Location = New System.Drawing.Point(366, 118)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(45, 31)
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(351, 96)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 16)
        Me.Label25.TabIndex = 22
        Me.Label25.Text = """ENTER"""
        '
        'Label_Soft_inst3
        '
        Me.Label_Soft_inst3.AutoSize = True
        Me.Label_Soft_inst3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Soft_inst3.ForeColor = System.Drawing.Color.Black
        Me.Label_Soft_inst3.Location = New System.Drawing.Point(6, 211)
        Me.Label_Soft_inst3.Name = "Label_Soft_inst3"
        Me.Label_Soft_inst3.Size = New System.Drawing.Size(0, 15)
        Me.Label_Soft_inst3.TabIndex = 21
        '
        'Label_Soft_inst2
        '
        Me.Label_Soft_inst2.AutoSize = True
        Me.Label_Soft_inst2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Soft_inst2.ForeColor = System.Drawing.Color.Black
        Me.Label_Soft_inst2.Location = New System.Drawing.Point(3, 54)
        Me.Label_Soft_inst2.Name = "Label_Soft_inst2"
        Me.Label_Soft_inst2.Size = New System.Drawing.Size(408, 30)
        Me.Label_Soft_inst2.TabIndex = 20
        Me.Label_Soft_inst2.Text = "Once the software update is complete click ""Ok"" and the tester " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will be turned of" & _
            "f."
        '
        'Label_Soft_inst1
        '
        Me.Label_Soft_inst1.AutoSize = True
        Me.Label_Soft_inst1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Soft_inst1.ForeColor = System.Drawing.Color.Black
        Me.Label_Soft_inst1.Location = New System.Drawing.Point(6, 18)
        Me.Label_Soft_inst1.Name = "Label_Soft_inst1"
        Me.Label_Soft_inst1.Size = New System.Drawing.Size(389, 30)
        Me.Label_Soft_inst1.TabIndex = 19
        Me.Label_Soft_inst1.Text = "Press and hold down the ""ENTER"" button on the tester then " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "click ""Update"""
        '
        'Label_Soft_Status
        '
        Me.Label_Soft_Status.AutoSize = True
        Me.Label_Soft_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Soft_Status.ForeColor = System.Drawing.Color.Black
        Me.Label_Soft_Status.Location = New System.Drawing.Point(6, 164)
        Me.Label_Soft_Status.Name = "Label_Soft_Status"
        Me.Label_Soft_Status.Size = New System.Drawing.Size(13, 17)
        Me.Label_Soft_Status.TabIndex = 9
        Me.Label_Soft_Status.Text = "."
        '
        'Button_SFT_Ok
        '
        Me.Button_SFT_Ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SFT_Ok.ForeColor = System.Drawing.Color.Black
        Me.Button_SFT_Ok.Location = New System.Drawing.Point(256, 109)
        Me.Button_SFT_Ok.Name = "Button_SFT_Ok"
        Me.Button_SFT_Ok.Size = New System.Drawing.Size(75, 40)
        Me.Button_SFT_Ok.TabIndex = 3
        Me.Button_SFT_Ok.Text = "Ok"
        Me.Button_SFT_Ok.UseVisualStyleBackColor = True
        '
        'Button_SFT_Cancel
        '
        Me.Button_SFT_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SFT_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Button_SFT_Cancel.Location = New System.Drawing.Point(175, 109)
        Me.Button_SFT_Cancel.Name = "Button_SFT_Cancel"
        Me.Button_SFT_Cancel.Size = New System.Drawing.Size(75, 40)
        Me.Button_SFT_Cancel.TabIndex = 2
        Me.Button_SFT_Cancel.Text = "Cancel"
        Me.Button_SFT_Cancel.UseVisualStyleBackColor = True
        '
        'ProgressBar_Soft_update
        '
        Me.ProgressBar_Soft_update.Location = New System.Drawing.Point(6, 184)
        Me.ProgressBar_Soft_update.Maximum = 4
        Me.ProgressBar_Soft_update.Name = "ProgressBar_Soft_update"
        Me.ProgressBar_Soft_update.Size = New System.Drawing.Size(225, 22)
        Me.ProgressBar_Soft_update.TabIndex = 1
        '
        'Graindata_tab
        '
        Me.Graindata_tab.BackColor = System.Drawing.SystemColors.Control
        Me.Graindata_tab.Controls.Add(Me.Label_working)
        Me.Graindata_tab.Controls.Add(Me.PictureBox_gears)
        Me.Graindata_tab.Controls.Add(Me.Label92)
        Me.Graindata_tab.Controls.Add(Me.Label93)
        Me.Graindata_tab.Controls.Add(Me.Button21)
        Me.Graindata_tab.Controls.Add(Me.Label34)
        Me.Graindata_tab.Controls.Add(Me.DataGridView_Grain)
        Me.Graindata_tab.Controls.Add(Me.Label5)
        Me.Graindata_tab.Location = New System.Drawing.Point(4, 24)
        Me.Graindata_tab.Name = "Graindata_tab"
        Me.Graindata_tab.Size = New System.Drawing.Size(917, 430)
        Me.Graindata_tab.TabIndex = 6
        Me.Graindata_tab.Text = "Grain Scale Information"
        '
        'Label_working
        '
        Me.Label_working.AutoSize = True
        Me.Label_working.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_working.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label_working.Location = New System.Drawing.Point(596, 125)
        Me.Label_working.Name = "Label_working"
        Me.Label_working.Size = New System.Drawing.Size(85, 16)
        Me.Label_working.TabIndex = 22
        Me.Label_working.Text = "Working....."
        '
        'PictureBox_gears
        '
        Me.PictureBox_gears.Image = My.Resources.Resources.three_gears_turning
        Me.PictureBox_gears.Location = New System.Drawing.Point(599, 152)
        Me.PictureBox_gears.Name = "PictureBox_gears"
        Me.PictureBox_gears.Size = New System.Drawing.Size(164, 84)
        Me.PictureBox_gears.TabIndex = 21
        Me.PictureBox_gears.TabStop = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(564, 333)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(350, 30)
        Me.Label92.TabIndex = 20
        Me.Label92.Text = "Click ""SAVE CHANGES"" to update any changes to your" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " grain selection."
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(15, 378)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(570, 30)
        Me.Label93.TabIndex = 19
        Me.Label93.Text = "You can select the grains you want available in the tester by using the checkboxe" & _
            "s in the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ""ENABLE"" column next to each grain. "
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(598, 256)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(83, 61)
        Me.Button21.TabIndex = 17
        Me.Button21.Text = "SAVE CHANGES"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(564, 75)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(318, 15)
        Me.Label34.TabIndex = 15
        Me.Label34.Text = "Use the Scroll bar to view all grains in the tester." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Diag_tab
        '
        Me.Diag_tab.BackColor = System.Drawing.SystemColors.Control
        Me.Diag_tab.Controls.Add(Me.Label_service_number)
        Me.Diag_tab.Controls.Add(Me.TextBox_SRV_number)
        Me.Diag_tab.Controls.Add(Me.Button20)
        Me.Diag_tab.Controls.Add(Me.Label94)
        Me.Diag_tab.Controls.Add(Me.TextBox_SFT_version)
        Me.Diag_tab.Controls.Add(Me.Label30)
        Me.Diag_tab.Controls.Add(Me.TextBox_GRN_version)
        Me.Diag_tab.Controls.Add(Me.Label91)
        Me.Diag_tab.Controls.Add(Me.GroupBox_Diag)
        Me.Diag_tab.Location = New System.Drawing.Point(4, 24)
        Me.Diag_tab.Name = "Diag_tab"
        Me.Diag_tab.Size = New System.Drawing.Size(917, 430)
        Me.Diag_tab.TabIndex = 5
        Me.Diag_tab.Text = "Diagnostics"
        '
        'Label_service_number
        '
        Me.Label_service_number.AutoSize = True
        Me.Label_service_number.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_service_number.Location = New System.Drawing.Point(565, 380)
        Me.Label_service_number.Name = "Label_service_number"
        Me.Label_service_number.Size = New System.Drawing.Size(106, 16)
        Me.Label_service_number.TabIndex = 40
        Me.Label_service_number.Text = "Agent Number"
        '
        'TextBox_SRV_number
        '
        Me.TextBox_SRV_number.Location = New System.Drawing.Point(563, 398)
        Me.TextBox_SRV_number.Name = "TextBox_SRV_number"
        Me.TextBox_SRV_number.Size = New System.Drawing.Size(108, 21)
        Me.TextBox_SRV_number.TabIndex = 39
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(721, 29)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(123, 16)
        Me.Label94.TabIndex = 38
        Me.Label94.Text = "Software version"
        '
        'TextBox_SFT_version
        '
        Me.TextBox_SFT_version.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_SFT_version.Location = New System.Drawing.Point(724, 51)
        Me.TextBox_SFT_version.Name = "TextBox_SFT_version"
        Me.TextBox_SFT_version.ReadOnly = True
        Me.TextBox_SFT_version.Size = New System.Drawing.Size(104, 22)
        Me.TextBox_SFT_version.TabIndex = 36
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(480, 29)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(142, 16)
        Me.Label30.TabIndex = 37
        Me.Label30.Text = "Grain scale version"
        '
        'TextBox_GRN_version
        '
        Me.TextBox_GRN_version.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_GRN_version.Location = New System.Drawing.Point(503, 52)
        Me.TextBox_GRN_version.Name = "TextBox_GRN_version"
        Me.TextBox_GRN_version.ReadOnly = True
        Me.TextBox_GRN_version.Size = New System.Drawing.Size(104, 22)
        Me.TextBox_GRN_version.TabIndex = 35
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(21, 57)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(374, 16)
        Me.Label91.TabIndex = 15
        Me.Label91.Text = "Press any button on the tester to see it light up below."
        '
        'Timer_Grain_Check
        '
        Me.Timer_Grain_Check.Interval = 1000
        '
        'Timer_Software_Check
        '
        Me.Timer_Software_Check.Interval = 1000
        '
        'Timer_update_timeout
        '
        Me.Timer_update_timeout.Interval = 1000
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label41)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Controls.Add(Me.Label43)
        Me.TabPage1.Controls.Add(Me.Label44)
        Me.TabPage1.Controls.Add(Me.Label45)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(917, 430)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Connection"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(244, 292)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(494, 15)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "If the conection status is ""Device Disconnected!"" simply reconnect the tester."
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(244, 317)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(620, 15)
        Me.Label37.TabIndex = 17
        Me.Label37.Text = "If the conection status is ""Waiting for Device!"" Refer to the Connection instruc" & _
            "tions and try again."
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(244, 268)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(655, 15)
        Me.Label40.TabIndex = 16
        Me.Label40.Text = "If the conection status is ""Device Connected!"" the tester is connected and the s" & _
            "oftware is ready to use."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(39, 237)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(199, 116)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "CONNECTION STATUS"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(18, 48)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(169, 22)
        Me.TextBox1.TabIndex = 1
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(17, 192)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(591, 15)
        Me.Label41.TabIndex = 13
        Me.Label41.Text = " The ""Connection"" tab is the only one availiable until the tester is connected to " & _
            "the software."
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(36, 102)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(309, 15)
        Me.Label42.TabIndex = 11
        Me.Label42.Text = "3) Wait for the tester to connect to the software."
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(36, 75)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(152, 15)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "2) Power on the tester."
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(36, 50)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(371, 15)
        Me.Label44.TabIndex = 7
        Me.Label44.Text = "1) Connect the USB cable to the computer and the tester."
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(36, 24)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(170, 17)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "Connection Instruction"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(917, 430)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "Personalize"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(17, 49)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(381, 15)
        Me.Label46.TabIndex = 18
        Me.Label46.Text = "Click ""Clear Name"" to clear the First and Last name boxes."
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(17, 340)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(450, 15)
        Me.Label47.TabIndex = 17
        Me.Label47.Text = "* This information will be displayed when the tester is first turned on. "
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(17, 95)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(558, 15)
        Me.Label48.TabIndex = 16
        Me.Label48.Text = "Each box can contain up to 16 characters  and can only be spaces, letters or numb" & _
            "ers."
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(17, 71)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(519, 15)
        Me.Label49.TabIndex = 15
        Me.Label49.Text = "Enter your information in the First and Last name boxes below and click Update."
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Red
        Me.Label50.Location = New System.Drawing.Point(17, 23)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(209, 17)
        Me.Label50.TabIndex = 13
        Me.Label50.Text = "Personalization Instructions"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(20, 125)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(171, 200)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PROPERTY OF:"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(26, 154)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 24)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Clear Name"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(11, 154)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(0, 15)
        Me.Label51.TabIndex = 14
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(41, 76)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(83, 15)
        Me.Label52.TabIndex = 13
        Me.Label52.Text = "LAST NAME"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(41, 34)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(89, 15)
        Me.Label53.TabIndex = 12
        Me.Label53.Text = "FIRST NAME"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(37, 121)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 24)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Update"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(14, 94)
        Me.TextBox2.MaxLength = 16
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(143, 21)
        Me.TextBox2.TabIndex = 10
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(14, 52)
        Me.TextBox3.MaxLength = 16
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(143, 21)
        Me.TextBox3.TabIndex = 9
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(917, 430)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Grain Scale Updates"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Controls.Add(Me.ProgressBar1)
        Me.GroupBox3.Controls.Add(Me.Label55)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Label56)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(460, 232)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(419, 171)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GRAIN SCALE UPDATE"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label54.Location = New System.Drawing.Point(6, 148)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(162, 17)
        Me.Label54.TabIndex = 19
        Me.Label54.Text = "UPDATE COMPLETE!"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(174, 143)
        Me.ProgressBar1.Maximum = 65535
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(225, 22)
        Me.ProgressBar1.TabIndex = 19
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(6, 64)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(184, 15)
        Me.Label55.TabIndex = 18
        Me.Label55.Text = "Update Complete Click ""Ok"""
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(249, 92)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(67, 34)
        Me.Button3.TabIndex = 18
        Me.Button3.Text = "Ok"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(6, 19)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(396, 45)
        Me.Label56.TabIndex = 17
        Me.Label56.Text = "Click ""Update"" to update the grain scales in the tester." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click ""Cancel"" to cancel the" & _
            " update to the tester." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do not power off or remove the USB cable durin" & _
            "g the update."
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(176, 92)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(67, 34)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = "Cancel"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(103, 92)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(67, 34)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Update"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.Label57)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.Label59)
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.Button7)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Red
        Me.GroupBox4.Location = New System.Drawing.Point(460, 44)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(399, 157)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GRAIN SCALE UPDATE WARNING"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(6, 18)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(81, 17)
        Me.Label57.TabIndex = 17
        Me.Label57.Text = "Important:"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(6, 48)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(370, 60)
        Me.Label58.TabIndex = 16
        Me.Label58.Text = "Updates to the grains scales will remove Personalization" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " settings, all grain averages " & _
            "and user calibrations. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Continue?"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(15, 137)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(0, 17)
        Me.Label59.TabIndex = 14
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(176, 111)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(67, 34)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "Cancel"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(103, 111)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(67, 34)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Ok"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.Button8)
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.TextBox4)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.Button9)
        Me.GroupBox5.Controls.Add(Me.Button10)
        Me.GroupBox5.Controls.Add(Me.Label62)
        Me.GroupBox5.Controls.Add(Me.TextBox5)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Red
        Me.GroupBox5.Location = New System.Drawing.Point(12, 232)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(399, 171)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GRAIN SCALE INFORMATION"
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(191, 131)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(67, 34)
        Me.Button8.TabIndex = 15
        Me.Button8.Text = "Ok"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(26, 101)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(0, 15)
        Me.Label60.TabIndex = 14
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(203, 50)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(84, 22)
        Me.TextBox4.TabIndex = 14
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(190, 31)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(107, 16)
        Me.Label61.TabIndex = 14
        Me.Label61.Text = "Latest Version"
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(118, 131)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(67, 34)
        Me.Button9.TabIndex = 13
        Me.Button9.Text = "No"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(45, 131)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(67, 34)
        Me.Button10.TabIndex = 6
        Me.Button10.Text = "Yes"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(26, 31)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(114, 16)
        Me.Label62.TabIndex = 12
        Me.Label62.Text = "Current Version"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(45, 50)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(84, 22)
        Me.TextBox5.TabIndex = 8
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Controls.Add(Me.Label64)
        Me.GroupBox6.Controls.Add(Me.PictureBox2)
        Me.GroupBox6.Controls.Add(Me.Button11)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Red
        Me.GroupBox6.Location = New System.Drawing.Point(6, 44)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(405, 157)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "CHECK  FOR UPDATES "
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(3, 114)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(320, 30)
        Me.Label63.TabIndex = 13
        Me.Label63.Text = "There was a problem checking for updates. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click ""Che" & _
            "ck for Grain Scale Update"" to try again."
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(244, 82)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(74, 17)
        Me.Label64.TabIndex = 8
        Me.Label64.Text = "Checking"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Satellite
        Me.PictureBox2.Location = New System.Drawing.Point(182, 41)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(56, 58)
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Location = New System.Drawing.Point(6, 42)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(158, 57)
        Me.Button11.TabIndex = 6
        Me.Button11.Text = "Check For  Grain Scale Updates"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(917, 430)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "Software Updates"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox7.Controls.Add(Me.Label65)
        Me.GroupBox7.Controls.Add(Me.Button12)
        Me.GroupBox7.Controls.Add(Me.TextBox6)
        Me.GroupBox7.Controls.Add(Me.Label66)
        Me.GroupBox7.Controls.Add(Me.TextBox7)
        Me.GroupBox7.Controls.Add(Me.Label67)
        Me.GroupBox7.Controls.Add(Me.Button13)
        Me.GroupBox7.Controls.Add(Me.Button14)
        Me.GroupBox7.Controls.Add(Me.Label68)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Red
        Me.GroupBox7.Location = New System.Drawing.Point(15, 232)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(405, 171)
        Me.GroupBox7.TabIndex = 14
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "SOFTWARE INFORMATION"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(26, 90)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(0, 15)
        Me.Label65.TabIndex = 16
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Location = New System.Drawing.Point(191, 123)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(67, 34)
        Me.Button12.TabIndex = 15
        Me.Button12.Text = "Ok"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(45, 50)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(84, 22)
        Me.TextBox6.TabIndex = 7
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(16, 142)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(0, 15)
        Me.Label66.TabIndex = 14
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(203, 50)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(84, 22)
        Me.TextBox7.TabIndex = 14
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(190, 31)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(107, 16)
        Me.Label67.TabIndex = 14
        Me.Label67.Text = "Latest Version"
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(118, 123)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(67, 34)
        Me.Button13.TabIndex = 13
        Me.Button13.Text = "No"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Location = New System.Drawing.Point(45, 123)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(67, 34)
        Me.Button14.TabIndex = 6
        Me.Button14.Text = "Yes"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(26, 31)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(114, 16)
        Me.Label68.TabIndex = 12
        Me.Label68.Text = "Current Version"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox8.Controls.Add(Me.Label69)
        Me.GroupBox8.Controls.Add(Me.Label70)
        Me.GroupBox8.Controls.Add(Me.Button15)
        Me.GroupBox8.Controls.Add(Me.PictureBox3)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Red
        Me.GroupBox8.Location = New System.Drawing.Point(15, 47)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(405, 157)
        Me.GroupBox8.TabIndex = 7
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "CHECK  FOR UPDATES "
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(3, 114)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(320, 30)
        Me.Label69.TabIndex = 13
        Me.Label69.Text = "There was a problem checking for updates. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click ""Che" & _
            "ck for Grain Scale Update"" to try again."
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(244, 82)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(74, 17)
        Me.Label70.TabIndex = 8
        Me.Label70.Text = "Checking"
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Location = New System.Drawing.Point(6, 42)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(158, 57)
        Me.Button15.TabIndex = 6
        Me.Button15.Text = "Check For Software Updates"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Satellite
        Me.PictureBox3.Location = New System.Drawing.Point(182, 33)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(56, 66)
        Me.PictureBox3.TabIndex = 7
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Tag = ""
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox9.Controls.Add(Me.Button16)
        Me.GroupBox9.Controls.Add(Me.PictureBox4)
        Me.GroupBox9.Controls.Add(Me.Label71)
        Me.GroupBox9.Controls.Add(Me.Label72)
        Me.GroupBox9.Controls.Add(Me.Label73)
        Me.GroupBox9.Controls.Add(Me.Label74)
        Me.GroupBox9.Controls.Add(Me.Label75)
        Me.GroupBox9.Controls.Add(Me.Button17)
        Me.GroupBox9.Controls.Add(Me.Button18)
        Me.GroupBox9.Controls.Add(Me.ProgressBar2)
        Me.GroupBox9.Controls.Add(Me.Button19)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Red
        Me.GroupBox9.Location = New System.Drawing.Point(451, 55)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(449, 241)
        Me.GroupBox9.TabIndex = 6
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "SOFTWARE UPDATE"
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.Location = New System.Drawing.Point(13, 109)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 40)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "Retry"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.cenbutton_trans
        Me.PictureBox4.Location = New System.Drawing.Point(366, 118)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(45, 31)
        Me.PictureBox4.TabIndex = 23
        Me.PictureBox4.TabStop = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(351, 96)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(72, 16)
        Me.Label71.TabIndex = 22
        Me.Label71.Text = """ENTER"""
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(6, 211)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(0, 15)
        Me.Label72.TabIndex = 21
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(3, 54)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(408, 30)
        Me.Label73.TabIndex = 20
        Me.Label73.Text = "Once the software update is complete click ""Ok"" and the tester " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will be turned of" & _
            "f."
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(6, 18)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(389, 30)
        Me.Label74.TabIndex = 19
        Me.Label74.Text = "Press and hold down the ""ENTER"" button on the tester then " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "click ""Update"""
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(6, 164)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(13, 17)
        Me.Label75.TabIndex = 9
        Me.Label75.Text = "."
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.Location = New System.Drawing.Point(256, 109)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 40)
        Me.Button17.TabIndex = 3
        Me.Button17.Text = "Ok"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Black
        Me.Button18.Location = New System.Drawing.Point(175, 109)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(75, 40)
        Me.Button18.TabIndex = 2
        Me.Button18.Text = "Cancel"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(6, 184)
        Me.ProgressBar2.Maximum = 4
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(225, 22)
        Me.ProgressBar2.TabIndex = 1
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Black
        Me.Button19.Location = New System.Drawing.Point(94, 109)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(75, 40)
        Me.Button19.TabIndex = 0
        Me.Button19.Text = "Update"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.Label76)
        Me.TabPage5.Controls.Add(Me.DataGridView1)
        Me.TabPage5.Controls.Add(Me.Label77)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(917, 430)
        Me.TabPage5.TabIndex = 6
        Me.TabPage5.Text = "Grain Scale Information"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(173, 387)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(422, 15)
        Me.Label76.TabIndex = 15
        Me.Label76.Text = "Use the Scroll bar on the right side to view all grains in the tester"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.DataGridView1.Location = New System.Drawing.Point(176, 50)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.ReadOnly = True
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(458, 323)
        Me.DataGridView1.TabIndex = 8
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn1.HeaderText = "GRAIN"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 155
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn2.HeaderText = "TIMES TESTED"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn3.HeaderText = "CALIBRATION"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 110
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn4.HeaderText = "AVERAGE"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 75
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Red
        Me.Label77.Location = New System.Drawing.Point(327, 18)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(169, 16)
        Me.Label77.TabIndex = 13
        Me.Label77.Text = "Grain Scale Information"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6.Controls.Add(Me.GroupBox10)
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(917, 430)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Diagnostics"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox10.Controls.Add(Me.Label78)
        Me.GroupBox10.Controls.Add(Me.Label79)
        Me.GroupBox10.Controls.Add(Me.Label80)
        Me.GroupBox10.Controls.Add(Me.TextBox8)
        Me.GroupBox10.Controls.Add(Me.Label81)
        Me.GroupBox10.Controls.Add(Me.Label82)
        Me.GroupBox10.Controls.Add(Me.TextBox9)
        Me.GroupBox10.Controls.Add(Me.Label83)
        Me.GroupBox10.Controls.Add(Me.Label84)
        Me.GroupBox10.Controls.Add(Me.PictureBox5)
        Me.GroupBox10.Controls.Add(Me.PictureBox6)
        Me.GroupBox10.Controls.Add(Me.PictureBox7)
        Me.GroupBox10.Controls.Add(Me.PictureBox8)
        Me.GroupBox10.Controls.Add(Me.PictureBox9)
        Me.GroupBox10.Controls.Add(Me.TextBox10)
        Me.GroupBox10.Controls.Add(Me.TextBox11)
        Me.GroupBox10.Controls.Add(Me.TextBox12)
        Me.GroupBox10.Controls.Add(Me.TextBox13)
        Me.GroupBox10.Controls.Add(Me.TextBox14)
        Me.GroupBox10.Controls.Add(Me.Label85)
        Me.GroupBox10.Controls.Add(Me.Label86)
        Me.GroupBox10.Controls.Add(Me.Label87)
        Me.GroupBox10.Controls.Add(Me.Label88)
        Me.GroupBox10.Controls.Add(Me.TextBox15)
        Me.GroupBox10.Controls.Add(Me.TextBox16)
        Me.GroupBox10.Controls.Add(Me.TextBox17)
        Me.GroupBox10.Controls.Add(Me.TextBox18)
        Me.GroupBox10.Controls.Add(Me.Label89)
        Me.GroupBox10.Controls.Add(Me.TextBox19)
        Me.GroupBox10.Controls.Add(Me.Label90)
        Me.GroupBox10.Controls.Add(Me.PictureBox10)
        Me.GroupBox10.Controls.Add(Me.PictureBox11)
        Me.GroupBox10.Controls.Add(Me.TextBox20)
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Red
        Me.GroupBox10.Location = New System.Drawing.Point(13, 76)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(890, 281)
        Me.GroupBox10.TabIndex = 6
        Me.GroupBox10.TabStop = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(91, 234)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(107, 16)
        Me.Label78.TabIndex = 14
        Me.Label78.Text = "Serial Number"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(254, 234)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(41, 16)
        Me.Label79.TabIndex = 16
        Me.Label79.Text = "Date"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(643, 154)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(69, 15)
        Me.Label80.TabIndex = 34
        Me.Label80.Text = "Temp Ref"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(94, 253)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(104, 22)
        Me.TextBox8.TabIndex = 13
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(643, 70)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(67, 15)
        Me.Label81.TabIndex = 33
        Me.Label81.Text = "Open Ref"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(647, 127)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(63, 15)
        Me.Label82.TabIndex = 32
        Me.Label82.Text = "High Ref"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(219, 253)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(104, 22)
        Me.TextBox9.TabIndex = 15
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(628, 42)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(82, 15)
        Me.Label83.TabIndex = 32
        Me.Label83.Text = "Open Offset"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(632, 99)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(78, 15)
        Me.Label84.TabIndex = 31
        Me.Label84.Text = "High Offset"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.pwrbutton
        Me.PictureBox5.Location = New System.Drawing.Point(51, 68)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(43, 46)
        Me.PictureBox5.TabIndex = 30
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.dnbutton
        Me.PictureBox6.Location = New System.Drawing.Point(239, 164)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(37, 19)
        Me.PictureBox6.TabIndex = 29
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.upbutton
        Me.PictureBox7.Location = New System.Drawing.Point(238, 67)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(39, 21)
        Me.PictureBox7.TabIndex = 28
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.leftbutton
        Me.PictureBox8.Location = New System.Drawing.Point(182, 105)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(26, 36)
        Me.PictureBox8.TabIndex = 27
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.rightbutton
        Me.PictureBox9.InitialImage = Nothing
        Me.PictureBox9.Location = New System.Drawing.Point(307, 106)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(25, 36)
        Me.PictureBox9.TabIndex = 26
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(716, 149)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(99, 22)
        Me.TextBox10.TabIndex = 25
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(716, 121)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(99, 22)
        Me.TextBox11.TabIndex = 24
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(716, 93)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(99, 22)
        Me.TextBox12.TabIndex = 23
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(716, 65)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(99, 22)
        Me.TextBox13.TabIndex = 22
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(716, 37)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(99, 22)
        Me.TextBox14.TabIndex = 21
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(398, 188)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(91, 15)
        Me.Label85.TabIndex = 20
        Me.Label85.Text = "Backlight Bat"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(411, 154)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(78, 15)
        Me.Label86.TabIndex = 19
        Me.Label86.Text = "System Bat"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(431, 98)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(58, 15)
        Me.Label87.TabIndex = 18
        Me.Label87.Text = "Cell Ref"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(417, 126)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(72, 15)
        Me.Label88.TabIndex = 17
        Me.Label88.Text = "Cell Temp"
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(495, 183)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(99, 22)
        Me.TextBox15.TabIndex = 16
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(495, 152)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(99, 22)
        Me.TextBox16.TabIndex = 15
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(495, 124)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(99, 22)
        Me.TextBox17.TabIndex = 14
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(495, 96)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(99, 22)
        Me.TextBox18.TabIndex = 8
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(414, 70)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(75, 15)
        Me.Label89.TabIndex = 7
        Me.Label89.Text = "Cell Adjust"
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(495, 65)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(99, 22)
        Me.TextBox19.TabIndex = 6
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(457, 42)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(32, 15)
        Me.Label90.TabIndex = 5
        Me.Label90.Text = "Cell"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.cenbutton
        Me.PictureBox10.Location = New System.Drawing.Point(233, 111)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(45, 29)
        Me.PictureBox10.TabIndex = 4
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.Buttons
        Me.PictureBox11.Location = New System.Drawing.Point(11, 15)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(361, 202)
        Me.PictureBox11.TabIndex = 3
        Me.PictureBox11.TabStop = False
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(495, 37)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(99, 22)
        Me.TextBox20.TabIndex = 0
        '
        'TabControl_hidden
        '
        Me.TabControl_hidden.Controls.Add(Me.TabPage7)
        Me.TabControl_hidden.Controls.Add(Me.TabPage8)
        Me.TabControl_hidden.Controls.Add(Me.TabPage9)
        Me.TabControl_hidden.Controls.Add(Me.TabPage10)
        Me.TabControl_hidden.Controls.Add(Me.TabPage11)
        Me.TabControl_hidden.Controls.Add(Me.TabPage12)
        Me.TabControl_hidden.Location = New System.Drawing.Point(841, 398)
        Me.TabControl_hidden.Name = "TabControl_hidden"
        Me.TabControl_hidden.SelectedIndex = 0
        Me.TabControl_hidden.Size = New System.Drawing.Size(299, 143)
        Me.TabControl_hidden.TabIndex = 15
        Me.TabControl_hidden.Visible = False
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(291, 117)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(291, 117)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(291, 117)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(291, 117)
        Me.TabPage10.TabIndex = 3
        Me.TabPage10.Text = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(291, 117)
        Me.TabPage11.TabIndex = 4
        Me.TabPage11.Text = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(291, 117)
        Me.TabPage12.TabIndex = 5
        Me.TabPage12.Text = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Timer_working
        '
        Me.Timer_working.Interval = 1000
        '
        'Timer_Diag
        '
        Me.Timer_Diag.Interval = 1000
        '
        'Timer_load
        '
        Me.Timer_load.Interval = 1000
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(945, 476)
        Me.Controls.Add(Me.TabControl_hidden)
        Me.Controls.Add(Me.TabControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Main"
        Me.Text = "Software and Diagnostics Version 1.12"
        Me.GroupBox_Chk_GRN_Updates.ResumeLayout(False)
        Me.GroupBox_Chk_GRN_Updates.PerformLayout()
        CType(Me.PictureBox_Sat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Diag.ResumeLayout(False)
        Me.GroupBox_Diag.PerformLayout()
        CType(Me.PictureBox_On, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Down, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Up, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Center, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Overlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Grain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Property.ResumeLayout(False)
        Me.GroupBox_Property.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.Connect_tab.ResumeLayout(False)
        Me.Connect_tab.PerformLayout()
        Me.GroupBox_Connect.ResumeLayout(False)
        Me.GroupBox_Connect.PerformLayout()
        Me.Personal_tab.ResumeLayout(False)
        Me.Personal_tab.PerformLayout()
        CType(Me.PictureBox_work_per, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grain_tab.ResumeLayout(False)
        Me.GroupBox_Grain_Update.ResumeLayout(False)
        Me.GroupBox_Grain_Update.PerformLayout()
        Me.GroupBox_Grain_Warning.ResumeLayout(False)
        Me.GroupBox_Grain_Warning.PerformLayout()
        Me.GroupBox_Grain_information.ResumeLayout(False)
        Me.GroupBox_Grain_information.PerformLayout()
        Me.Software_tab.ResumeLayout(False)
        Me.GroupBox_Soft_information.ResumeLayout(False)
        Me.GroupBox_Soft_information.PerformLayout()
        Me.GroupBox_CHK_Soft_Updates.ResumeLayout(False)
        Me.GroupBox_CHK_Soft_Updates.PerformLayout()
        CType(Me.PictureBox_Soft_Sat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Soft_Update.ResumeLayout(False)
        Me.GroupBox_Soft_Update.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Graindata_tab.ResumeLayout(False)
        Me.Graindata_tab.PerformLayout()
        CType(Me.PictureBox_gears, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Diag_tab.ResumeLayout(False)
        Me.Diag_tab.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_hidden.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
