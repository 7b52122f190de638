Option Explicit On
Imports ESRI.ArcGIS
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.esriSystem
Imports System
Imports System.IO
Imports System.Diagnostics
Imports System.IO.File
Imports HydroObjects
Partial Public Class HydroGET
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HydroGET))
        Me.input_layer = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.exportpath = New System.Windows.Forms.TextBox
        Me.ReplaceOption = New System.Windows.Forms.RadioButton
        Me.AppendOption = New System.Windows.Forms.RadioButton
        Me.OK_Button1 = New System.Windows.Forms.Button
        Me.cancel_button = New System.Windows.Forms.Button
        Me.ID_field = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Browse_button = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.U_totprecip = New System.Windows.Forms.CheckBox
        Me.Unidata_label = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Enddate_box = New System.Windows.Forms.TextBox
        Me.Startdate_box = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.D_daylength = New System.Windows.Forms.CheckBox
        Me.D_solar = New System.Windows.Forms.CheckBox
        Me.D_vapor = New System.Windows.Forms.CheckBox
        Me.D_precip = New System.Windows.Forms.CheckBox
        Me.D_avgtemp = New System.Windows.Forms.CheckBox
        Me.D_mintemp = New System.Windows.Forms.CheckBox
        Me.D_maxtemp = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.USGS_ID_Field = New System.Windows.Forms.ComboBox
        Me.USGS_Enddate_Box = New System.Windows.Forms.TextBox
        Me.USGS_Startdate_Box = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.USGS_DailyStreamFlow = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.USGS_GW_ID_Field = New System.Windows.Forms.ComboBox
        Me.USGS_GW_Enddate_Box = New System.Windows.Forms.TextBox
        Me.USGS_GW_Startdate_Box = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.USGS_GW_level = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label41 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Custom_SinglePoint = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.AdvWSDL_box = New System.Windows.Forms.ComboBox
        Me.labelTSTypeID = New System.Windows.Forms.Label
        Me.advTSTypeID = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.labelhydro = New System.Windows.Forms.Label
        Me.AdvHydroID = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.AdvParam5_box = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.AdvParam4_box = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.AdvParam3_box = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.AdvParam2_box = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.AdvParam1_box = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Custom_MultiPoint = New System.Windows.Forms.CheckBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.Varcode_field = New System.Windows.Forms.ComboBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.TSTypeID_field = New System.Windows.Forms.ComboBox
        Me.HydroID_field = New System.Windows.Forms.ComboBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.AuthCode_field = New System.Windows.Forms.ComboBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.EndDate_field = New System.Windows.Forms.ComboBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.StartDate_field = New System.Windows.Forms.ComboBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.SiteCode_field = New System.Windows.Forms.ComboBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.Network_field = New System.Windows.Forms.ComboBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.WSDL_field = New System.Windows.Forms.ComboBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Label105 = New System.Windows.Forms.Label
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Label120 = New System.Windows.Forms.Label
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.SuspendLayout()
        '
        'input_layer
        '
        Me.input_layer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.input_layer.Location = New System.Drawing.Point(8, 32)
        Me.input_layer.Name = "input_layer"
        Me.input_layer.Size = New System.Drawing.Size(304, 21)
        Me.input_layer.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Please select the point featureclass:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(5, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(472, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Please type in the path and filename of the geodatabase that contains the TimeSer" & _
            "ies table."
        '
        'exportpath
        '
        Me.exportpath.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.exportpath.Location = New System.Drawing.Point(8, 84)
        Me.exportpath.Name = "exportpath"
        Me.exportpath.Size = New System.Drawing.Size(400, 20)
        Me.exportpath.TabIndex = 1
        '
        'ReplaceOption
        '
        Me.ReplaceOption.Location = New System.Drawing.Point(14, 579)
        Me.ReplaceOption.Name = "ReplaceOption"
        Me.ReplaceOption.Size = New System.Drawing.Size(216, 24)
        Me.ReplaceOption.TabIndex = 6
        Me.ReplaceOption.Text = "Replace contents of TimeSeries table."
        '
        'AppendOption
        '
        Me.AppendOption.Location = New System.Drawing.Point(14, 604)
        Me.AppendOption.Name = "AppendOption"
        Me.AppendOption.Size = New System.Drawing.Size(224, 24)
        Me.AppendOption.TabIndex = 7
        Me.AppendOption.Text = "Append to contents of TimeSeries table."
        '
        'OK_Button1
        '
        Me.OK_Button1.Location = New System.Drawing.Point(390, 595)
        Me.OK_Button1.Name = "OK_Button1"
        Me.OK_Button1.Size = New System.Drawing.Size(64, 24)
        Me.OK_Button1.TabIndex = 8
        Me.OK_Button1.Text = "OK"
        '
        'cancel_button
        '
        Me.cancel_button.Location = New System.Drawing.Point(480, 595)
        Me.cancel_button.Name = "cancel_button"
        Me.cancel_button.Size = New System.Drawing.Size(64, 24)
        Me.cancel_button.TabIndex = 9
        Me.cancel_button.Text = "Cancel"
        '
        'ID_field
        '
        Me.ID_field.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ID_field.Location = New System.Drawing.Point(339, 32)
        Me.ID_field.Name = "ID_field"
        Me.ID_field.Size = New System.Drawing.Size(200, 21)
        Me.ID_field.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(336, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(227, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Please select identifier field in featureclass"
        '
        'Browse_button
        '
        Me.Browse_button.Location = New System.Drawing.Point(483, 80)
        Me.Browse_button.Name = "Browse_button"
        Me.Browse_button.Size = New System.Drawing.Size(64, 24)
        Me.Browse_button.TabIndex = 12
        Me.Browse_button.Text = "Browse"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(8, 110)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(545, 463)
        Me.TabControl1.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.PictureBox4)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Frame2)
        Me.TabPage1.Controls.Add(Me.Frame1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(537, 437)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Atmospheric"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(396, 408)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(131, 9)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "Sample Hydrology Institute"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(396, 392)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(135, 9)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "Created by Jordan Sample"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(478, 316)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(49, 52)
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(316, 371)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(148, 9)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "photo from www.free-pictures-photos.com"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(318, 271)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(147, 97)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'Frame2
        '
        Me.Frame2.Controls.Add(Me.Label11)
        Me.Frame2.Controls.Add(Me.U_totprecip)
        Me.Frame2.Controls.Add(Me.Unidata_label)
        Me.Frame2.Location = New System.Drawing.Point(3, 188)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Size = New System.Drawing.Size(524, 81)
        Me.Frame2.TabIndex = 6
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Forecasted Values"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 59)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(440, 16)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "* Note that forecasts are in zulu time (Greenwich Mean Time)."
        '
        'U_totprecip
        '
        Me.U_totprecip.Location = New System.Drawing.Point(16, 35)
        Me.U_totprecip.Name = "U_totprecip"
        Me.U_totprecip.Size = New System.Drawing.Size(352, 21)
        Me.U_totprecip.TabIndex = 1
        Me.U_totprecip.Text = "    8 - Total Precipitation (kg m-2 or mm rainfall)"
        '
        'Unidata_label
        '
        Me.Unidata_label.Location = New System.Drawing.Point(8, 16)
        Me.Unidata_label.Name = "Unidata_label"
        Me.Unidata_label.Size = New System.Drawing.Size(424, 16)
        Me.Unidata_label.TabIndex = 0
        Me.Unidata_label.Text = "Source: UNIDATA North American Model 12KM - at 3-hour intervals for the next 3.5 " & _
            "days"
        '
        'Frame1
        '
        Me.Frame1.Controls.Add(Me.Enddate_box)
        Me.Frame1.Controls.Add(Me.Startdate_box)
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.D_daylength)
        Me.Frame1.Controls.Add(Me.D_solar)
        Me.Frame1.Controls.Add(Me.D_vapor)
        Me.Frame1.Controls.Add(Me.D_precip)
        Me.Frame1.Controls.Add(Me.D_avgtemp)
        Me.Frame1.Controls.Add(Me.D_mintemp)
        Me.Frame1.Controls.Add(Me.D_maxtemp)
        Me.Frame1.Controls.Add(Me.Label10)
        Me.Frame1.Location = New System.Drawing.Point(3, 6)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(524, 176)
        Me.Frame1.TabIndex = 5
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Historical Data"
        '
        'Enddate_box
        '
        Me.Enddate_box.Location = New System.Drawing.Point(328, 144)
        Me.Enddate_box.Name = "Enddate_box"
        Me.Enddate_box.Size = New System.Drawing.Size(72, 20)
        Me.Enddate_box.TabIndex = 11
        Me.Enddate_box.Text = "12/31/2003"
        '
        'Startdate_box
        '
        Me.Startdate_box.Location = New System.Drawing.Point(72, 144)
        Me.Startdate_box.Name = "Startdate_box"
        Me.Startdate_box.Size = New System.Drawing.Size(72, 20)
        Me.Startdate_box.TabIndex = 10
        Me.Startdate_box.Text = "1/1/1990"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(272, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "End date:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Start date:"
        '
        'D_daylength
        '
        Me.D_daylength.Location = New System.Drawing.Point(272, 88)
        Me.D_daylength.Name = "D_daylength"
        Me.D_daylength.Size = New System.Drawing.Size(184, 18)
        Me.D_daylength.TabIndex = 7
        Me.D_daylength.Text = "    7 - Day length (s)"
        '
        'D_solar
        '
        Me.D_solar.Location = New System.Drawing.Point(272, 64)
        Me.D_solar.Name = "D_solar"
        Me.D_solar.Size = New System.Drawing.Size(214, 16)
        Me.D_solar.TabIndex = 6
        Me.D_solar.Text = "    6 - Solar Radiation (SRAD) (W m -2)"
        '
        'D_vapor
        '
        Me.D_vapor.Location = New System.Drawing.Point(272, 40)
        Me.D_vapor.Name = "D_vapor"
        Me.D_vapor.Size = New System.Drawing.Size(192, 16)
        Me.D_vapor.TabIndex = 5
        Me.D_vapor.Text = "    5 - Vapor Pressure Deficit (Pa)"
        '
        'D_precip
        '
        Me.D_precip.Location = New System.Drawing.Point(16, 112)
        Me.D_precip.Name = "D_precip"
        Me.D_precip.Size = New System.Drawing.Size(288, 26)
        Me.D_precip.TabIndex = 4
        Me.D_precip.Text = "    4 - Precipitation (cm)"
        '
        'D_avgtemp
        '
        Me.D_avgtemp.Location = New System.Drawing.Point(16, 88)
        Me.D_avgtemp.Name = "D_avgtemp"
        Me.D_avgtemp.Size = New System.Drawing.Size(256, 18)
        Me.D_avgtemp.TabIndex = 3
        Me.D_avgtemp.Text = "    3 - Average temperature during day (deg C)"
        '
        'D_mintemp
        '
        Me.D_mintemp.Location = New System.Drawing.Point(16, 64)
        Me.D_mintemp.Name = "D_mintemp"
        Me.D_mintemp.Size = New System.Drawing.Size(240, 18)
        Me.D_mintemp.TabIndex = 2
        Me.D_mintemp.Text = "    2 - Daily minimum temperature (deg C)"
        '
        'D_maxtemp
        '
        Me.D_maxtemp.Location = New System.Drawing.Point(16, 40)
        Me.D_maxtemp.Name = "D_maxtemp"
        Me.D_maxtemp.Size = New System.Drawing.Size(248, 16)
        Me.D_maxtemp.TabIndex = 0
        Me.D_maxtemp.Text = "    1 - Daily maximum temperature (deg C)"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(440, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Source: Daymet - Data available from 1/1/1980 to 12/31/2003."
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.PictureBox5)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(537, 437)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Surface"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(396, 406)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(131, 9)
        Me.Label35.TabIndex = 21
        Me.Label35.Text = "Sample Hydrology Institute"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(396, 390)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(135, 9)
        Me.Label36.TabIndex = 20
        Me.Label36.Text = "Created by Jordan Sample"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(478, 316)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(49, 52)
        Me.PictureBox5.TabIndex = 19
        Me.PictureBox5.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(372, 371)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(93, 9)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "photo from www.usgs.gov"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(303, 258)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(162, 110)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 17
        Me.PictureBox3.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.USGS_ID_Field)
        Me.GroupBox2.Controls.Add(Me.USGS_Enddate_Box)
        Me.GroupBox2.Controls.Add(Me.USGS_Startdate_Box)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.USGS_DailyStreamFlow)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(532, 106)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Streamflow Data"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(213, 35)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(158, 40)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Please select field that contains USGS gage number:"
        '
        'USGS_ID_Field
        '
        Me.USGS_ID_Field.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.USGS_ID_Field.Location = New System.Drawing.Point(377, 35)
        Me.USGS_ID_Field.Name = "USGS_ID_Field"
        Me.USGS_ID_Field.Size = New System.Drawing.Size(147, 21)
        Me.USGS_ID_Field.TabIndex = 22
        '
        'USGS_Enddate_Box
        '
        Me.USGS_Enddate_Box.Location = New System.Drawing.Point(328, 78)
        Me.USGS_Enddate_Box.Name = "USGS_Enddate_Box"
        Me.USGS_Enddate_Box.Size = New System.Drawing.Size(72, 20)
        Me.USGS_Enddate_Box.TabIndex = 21
        Me.USGS_Enddate_Box.Text = "12/31/2003"
        '
        'USGS_Startdate_Box
        '
        Me.USGS_Startdate_Box.Location = New System.Drawing.Point(72, 78)
        Me.USGS_Startdate_Box.Name = "USGS_Startdate_Box"
        Me.USGS_Startdate_Box.Size = New System.Drawing.Size(72, 20)
        Me.USGS_Startdate_Box.TabIndex = 20
        Me.USGS_Startdate_Box.Text = "1/1/1990"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(266, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 16)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "End date:"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 82)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 16)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Start date:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(424, 16)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Source: USGS National Water Information System (NWIS)"
        '
        'USGS_DailyStreamFlow
        '
        Me.USGS_DailyStreamFlow.Location = New System.Drawing.Point(16, 35)
        Me.USGS_DailyStreamFlow.Name = "USGS_DailyStreamFlow"
        Me.USGS_DailyStreamFlow.Size = New System.Drawing.Size(240, 20)
        Me.USGS_DailyStreamFlow.TabIndex = 16
        Me.USGS_DailyStreamFlow.Text = "    9 - Daily Streamflow Data (cfs)"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.PictureBox6)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.PictureBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(537, 437)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Subsurface"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(396, 407)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(131, 9)
        Me.Label37.TabIndex = 23
        Me.Label37.Text = "Sample Hydrology Institute"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(396, 391)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(135, 9)
        Me.Label38.TabIndex = 22
        Me.Label38.Text = "Created by Jordan Sample"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(478, 318)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(49, 52)
        Me.PictureBox6.TabIndex = 20
        Me.PictureBox6.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(372, 373)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(93, 9)
        Me.Label32.TabIndex = 19
        Me.Label32.Text = "photo from www.usgs.gov"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(313, 253)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(152, 117)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.USGS_GW_ID_Field)
        Me.GroupBox3.Controls.Add(Me.USGS_GW_Enddate_Box)
        Me.GroupBox3.Controls.Add(Me.USGS_GW_Startdate_Box)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.USGS_GW_level)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(532, 106)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Groundwater Data"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(213, 35)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(158, 40)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "Please select field that contains USGS gage number:"
        '
        'USGS_GW_ID_Field
        '
        Me.USGS_GW_ID_Field.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.USGS_GW_ID_Field.Location = New System.Drawing.Point(377, 35)
        Me.USGS_GW_ID_Field.Name = "USGS_GW_ID_Field"
        Me.USGS_GW_ID_Field.Size = New System.Drawing.Size(147, 21)
        Me.USGS_GW_ID_Field.TabIndex = 22
        '
        'USGS_GW_Enddate_Box
        '
        Me.USGS_GW_Enddate_Box.Location = New System.Drawing.Point(328, 78)
        Me.USGS_GW_Enddate_Box.Name = "USGS_GW_Enddate_Box"
        Me.USGS_GW_Enddate_Box.Size = New System.Drawing.Size(72, 20)
        Me.USGS_GW_Enddate_Box.TabIndex = 21
        Me.USGS_GW_Enddate_Box.Text = "12/31/2003"
        '
        'USGS_GW_Startdate_Box
        '
        Me.USGS_GW_Startdate_Box.Location = New System.Drawing.Point(72, 78)
        Me.USGS_GW_Startdate_Box.Name = "USGS_GW_Startdate_Box"
        Me.USGS_GW_Startdate_Box.Size = New System.Drawing.Size(72, 20)
        Me.USGS_GW_Startdate_Box.TabIndex = 20
        Me.USGS_GW_Startdate_Box.Text = "1/1/1990"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(266, 82)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 16)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "End date:"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(12, 82)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 16)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Start date:"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(424, 16)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "Source: USGS National Water Information System (NWIS)"
        '
        'USGS_GW_level
        '
        Me.USGS_GW_level.Location = New System.Drawing.Point(16, 35)
        Me.USGS_GW_level.Name = "USGS_GW_level"
        Me.USGS_GW_level.Size = New System.Drawing.Size(191, 37)
        Me.USGS_GW_level.TabIndex = 16
        Me.USGS_GW_level.Text = "    10 - Depth to water level, feet                below land surface"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label41)
        Me.TabPage4.Controls.Add(Me.PictureBox8)
        Me.TabPage4.Controls.Add(Me.Label39)
        Me.TabPage4.Controls.Add(Me.Label40)
        Me.TabPage4.Controls.Add(Me.PictureBox7)
        Me.TabPage4.Controls.Add(Me.Custom_SinglePoint)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.AdvWSDL_box)
        Me.TabPage4.Controls.Add(Me.labelTSTypeID)
        Me.TabPage4.Controls.Add(Me.advTSTypeID)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.labelhydro)
        Me.TabPage4.Controls.Add(Me.AdvHydroID)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.AdvParam5_box)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.AdvParam4_box)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.AdvParam3_box)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.AdvParam2_box)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.AdvParam1_box)
        Me.TabPage4.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(537, 437)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Custom (Single Point)"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(420, 367)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(93, 9)
        Me.Label41.TabIndex = 71
        Me.Label41.Text = "photo from www.usgs.gov"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(357, 249)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(119, 95)
        Me.PictureBox8.TabIndex = 70
        Me.PictureBox8.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(396, 406)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(131, 9)
        Me.Label39.TabIndex = 69
        Me.Label39.Text = "Sample Hydrology Institute"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(396, 390)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(135, 9)
        Me.Label40.TabIndex = 68
        Me.Label40.Text = "Created by Jordan Sample"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(482, 292)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(49, 52)
        Me.PictureBox7.TabIndex = 67
        Me.PictureBox7.TabStop = False
        '
        'Custom_SinglePoint
        '
        Me.Custom_SinglePoint.Location = New System.Drawing.Point(16, 17)
        Me.Custom_SinglePoint.Name = "Custom_SinglePoint"
        Me.Custom_SinglePoint.Size = New System.Drawing.Size(311, 22)
        Me.Custom_SinglePoint.TabIndex = 66
        Me.Custom_SinglePoint.Text = "999 - Other WaterML web services (Single Point)"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(14, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(360, 16)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "Please enter the URL of the web service WSDL (e.g. NWISDV)."
        '
        'AdvWSDL_box
        '
        Me.AdvWSDL_box.Enabled = False
        Me.AdvWSDL_box.FormattingEnabled = True
        Me.AdvWSDL_box.Location = New System.Drawing.Point(17, 63)
        Me.AdvWSDL_box.Name = "AdvWSDL_box"
        Me.AdvWSDL_box.Size = New System.Drawing.Size(448, 21)
        Me.AdvWSDL_box.TabIndex = 64
        Me.AdvWSDL_box.Text = "(Select Webservice WSDL or type in your own)"
        '
        'labelTSTypeID
        '
        Me.labelTSTypeID.Location = New System.Drawing.Point(136, 382)
        Me.labelTSTypeID.Name = "labelTSTypeID"
        Me.labelTSTypeID.Size = New System.Drawing.Size(64, 16)
        Me.labelTSTypeID.TabIndex = 63
        Me.labelTSTypeID.Text = "TSTypeID"
        '
        'advTSTypeID
        '
        Me.advTSTypeID.Enabled = False
        Me.advTSTypeID.Location = New System.Drawing.Point(208, 379)
        Me.advTSTypeID.Name = "advTSTypeID"
        Me.advTSTypeID.Size = New System.Drawing.Size(48, 20)
        Me.advTSTypeID.TabIndex = 62
        Me.advTSTypeID.Text = "999"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(14, 358)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(416, 18)
        Me.Label21.TabIndex = 61
        Me.Label21.Text = "Please specify HydroID and TSTypeID to identfy the downloaded time series."
        '
        'labelhydro
        '
        Me.labelhydro.Location = New System.Drawing.Point(15, 382)
        Me.labelhydro.Name = "labelhydro"
        Me.labelhydro.Size = New System.Drawing.Size(64, 16)
        Me.labelhydro.TabIndex = 60
        Me.labelhydro.Text = "HydroID"
        '
        'AdvHydroID
        '
        Me.AdvHydroID.Enabled = False
        Me.AdvHydroID.Location = New System.Drawing.Point(79, 379)
        Me.AdvHydroID.Name = "AdvHydroID"
        Me.AdvHydroID.Size = New System.Drawing.Size(48, 20)
        Me.AdvHydroID.TabIndex = 59
        Me.AdvHydroID.Text = "-999"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(13, 268)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(112, 20)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "Authentication Code:"
        '
        'AdvParam5_box
        '
        Me.AdvParam5_box.Enabled = False
        Me.AdvParam5_box.Location = New System.Drawing.Point(137, 268)
        Me.AdvParam5_box.Name = "AdvParam5_box"
        Me.AdvParam5_box.Size = New System.Drawing.Size(200, 20)
        Me.AdvParam5_box.TabIndex = 55
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(13, 232)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 24)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "End Date:"
        '
        'AdvParam4_box
        '
        Me.AdvParam4_box.Enabled = False
        Me.AdvParam4_box.Location = New System.Drawing.Point(137, 232)
        Me.AdvParam4_box.Name = "AdvParam4_box"
        Me.AdvParam4_box.Size = New System.Drawing.Size(200, 20)
        Me.AdvParam4_box.TabIndex = 53
        Me.AdvParam4_box.Text = "YYYY-MM-DD"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(13, 198)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 24)
        Me.Label25.TabIndex = 52
        Me.Label25.Text = "Start Date:"
        '
        'AdvParam3_box
        '
        Me.AdvParam3_box.Enabled = False
        Me.AdvParam3_box.Location = New System.Drawing.Point(137, 198)
        Me.AdvParam3_box.Name = "AdvParam3_box"
        Me.AdvParam3_box.Size = New System.Drawing.Size(200, 20)
        Me.AdvParam3_box.TabIndex = 51
        Me.AdvParam3_box.Text = "YYYY-MM-DD"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(13, 165)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(53, 24)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "Variable:"
        '
        'AdvParam2_box
        '
        Me.AdvParam2_box.Enabled = False
        Me.AdvParam2_box.Location = New System.Drawing.Point(137, 163)
        Me.AdvParam2_box.Name = "AdvParam2_box"
        Me.AdvParam2_box.Size = New System.Drawing.Size(200, 20)
        Me.AdvParam2_box.TabIndex = 49
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(14, 131)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 24)
        Me.Label27.TabIndex = 48
        Me.Label27.Text = "Location:"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(14, 107)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(416, 17)
        Me.Label28.TabIndex = 47
        Me.Label28.Text = "Please enter the parameters for the web method (handles up to 5 parameters)."
        '
        'AdvParam1_box
        '
        Me.AdvParam1_box.Enabled = False
        Me.AdvParam1_box.Location = New System.Drawing.Point(138, 127)
        Me.AdvParam1_box.Name = "AdvParam1_box"
        Me.AdvParam1_box.Size = New System.Drawing.Size(200, 20)
        Me.AdvParam1_box.TabIndex = 41
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Custom_MultiPoint)
        Me.TabPage5.Controls.Add(Me.Label131)
        Me.TabPage5.Controls.Add(Me.Varcode_field)
        Me.TabPage5.Controls.Add(Me.Label74)
        Me.TabPage5.Controls.Add(Me.TSTypeID_field)
        Me.TabPage5.Controls.Add(Me.HydroID_field)
        Me.TabPage5.Controls.Add(Me.Label72)
        Me.TabPage5.Controls.Add(Me.Label76)
        Me.TabPage5.Controls.Add(Me.Label80)
        Me.TabPage5.Controls.Add(Me.PictureBox21)
        Me.TabPage5.Controls.Add(Me.AuthCode_field)
        Me.TabPage5.Controls.Add(Me.Label77)
        Me.TabPage5.Controls.Add(Me.EndDate_field)
        Me.TabPage5.Controls.Add(Me.Label78)
        Me.TabPage5.Controls.Add(Me.StartDate_field)
        Me.TabPage5.Controls.Add(Me.Label79)
        Me.TabPage5.Controls.Add(Me.SiteCode_field)
        Me.TabPage5.Controls.Add(Me.Label82)
        Me.TabPage5.Controls.Add(Me.Network_field)
        Me.TabPage5.Controls.Add(Me.Label81)
        Me.TabPage5.Controls.Add(Me.WSDL_field)
        Me.TabPage5.Controls.Add(Me.Label73)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(537, 437)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Custom (Multiple Points)"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Custom_MultiPoint
        '
        Me.Custom_MultiPoint.Location = New System.Drawing.Point(24, 14)
        Me.Custom_MultiPoint.Name = "Custom_MultiPoint"
        Me.Custom_MultiPoint.Size = New System.Drawing.Size(372, 22)
        Me.Custom_MultiPoint.TabIndex = 111
        Me.Custom_MultiPoint.Text = "9999 - Other WaterML web services (Multiple Points)"
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(277, 157)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(203, 28)
        Me.Label131.TabIndex = 110
        Me.Label131.Text = "Please enter the field that contains the Variable Codes"
        '
        'Varcode_field
        '
        Me.Varcode_field.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Varcode_field.Enabled = False
        Me.Varcode_field.Location = New System.Drawing.Point(280, 188)
        Me.Varcode_field.Name = "Varcode_field"
        Me.Varcode_field.Size = New System.Drawing.Size(200, 21)
        Me.Varcode_field.TabIndex = 109
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(273, 365)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(206, 31)
        Me.Label74.TabIndex = 108
        Me.Label74.Text = "Please enter the the field that contains TSTypeIDs"
        '
        'TSTypeID_field
        '
        Me.TSTypeID_field.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TSTypeID_field.Enabled = False
        Me.TSTypeID_field.Location = New System.Drawing.Point(276, 402)
        Me.TSTypeID_field.Name = "TSTypeID_field"
        Me.TSTypeID_field.Size = New System.Drawing.Size(200, 21)
        Me.TSTypeID_field.TabIndex = 107
        '
        'HydroID_field
        '
        Me.HydroID_field.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HydroID_field.Enabled = False
        Me.HydroID_field.Location = New System.Drawing.Point(24, 402)
        Me.HydroID_field.Name = "HydroID_field"
        Me.HydroID_field.Size = New System.Drawing.Size(200, 21)
        Me.HydroID_field.TabIndex = 106
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(21, 365)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(255, 16)
        Me.Label72.TabIndex = 105
        Me.Label72.Text = "Please enter the the field that contains HydroIDs"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(392, 75)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(131, 9)
        Me.Label76.TabIndex = 104
        Me.Label76.Text = "Sample Hydrology Institute"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(392, 59)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(135, 9)
        Me.Label80.TabIndex = 103
        Me.Label80.Text = "Created by Jordan Sample"
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(478, 4)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(49, 52)
        Me.PictureBox21.TabIndex = 102
        Me.PictureBox21.TabStop = False
        '
        'AuthCode_field
        '
        Me.AuthCode_field.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AuthCode_field.Enabled = False
        Me.AuthCode_field.Location = New System.Drawing.Point(24, 327)
        Me.AuthCode_field.Name = "AuthCode_field"
        Me.AuthCode_field.Size = New System.Drawing.Size(200, 21)
        Me.AuthCode_field.TabIndex = 101
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(21, 294)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(235, 30)
        Me.Label77.TabIndex = 100
        Me.Label77.Text = "Please enter the field that contains the Authentication Code"
        '
        'EndDate_field
        '
        Me.EndDate_field.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndDate_field.Enabled = False
        Me.EndDate_field.Location = New System.Drawing.Point(279, 262)
        Me.EndDate_field.Name = "EndDate_field"
        Me.EndDate_field.Size = New System.Drawing.Size(200, 21)
        Me.EndDate_field.TabIndex = 99
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(277, 227)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(255, 16)
        Me.Label78.TabIndex = 98
        Me.Label78.Text = "Please enter the field that contains the End Dates"
        '
        'StartDate_field
        '
        Me.StartDate_field.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StartDate_field.Enabled = False
        Me.StartDate_field.Location = New System.Drawing.Point(24, 261)
        Me.StartDate_field.Name = "StartDate_field"
        Me.StartDate_field.Size = New System.Drawing.Size(200, 21)
        Me.StartDate_field.TabIndex = 97
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(21, 227)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(219, 32)
        Me.Label79.TabIndex = 96
        Me.Label79.Text = "Please enter the field that contains the Start Dates"
        '
        'SiteCode_field
        '
        Me.SiteCode_field.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SiteCode_field.Enabled = False
        Me.SiteCode_field.Location = New System.Drawing.Point(24, 188)
        Me.SiteCode_field.Name = "SiteCode_field"
        Me.SiteCode_field.Size = New System.Drawing.Size(200, 21)
        Me.SiteCode_field.TabIndex = 95
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(21, 157)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(360, 16)
        Me.Label82.TabIndex = 94
        Me.Label82.Text = "Please enter the field that contains the SiteCodes"
        '
        'Network_field
        '
        Me.Network_field.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Network_field.Enabled = False
        Me.Network_field.Location = New System.Drawing.Point(24, 122)
        Me.Network_field.Name = "Network_field"
        Me.Network_field.Size = New System.Drawing.Size(200, 21)
        Me.Network_field.TabIndex = 93
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(21, 99)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(360, 16)
        Me.Label81.TabIndex = 92
        Me.Label81.Text = "Please enter the field that contains the Network names"
        '
        'WSDL_field
        '
        Me.WSDL_field.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WSDL_field.Enabled = False
        Me.WSDL_field.Location = New System.Drawing.Point(24, 64)
        Me.WSDL_field.Name = "WSDL_field"
        Me.WSDL_field.Size = New System.Drawing.Size(200, 21)
        Me.WSDL_field.TabIndex = 17
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(21, 42)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(360, 16)
        Me.Label73.TabIndex = 88
        Me.Label73.Text = "Please enter the field that contains the WSDL URLs"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(213, 35)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(158, 40)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Please select field that contains USGS gage number:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(377, 35)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 21)
        Me.ComboBox1.TabIndex = 22
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(328, 78)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(72, 20)
        Me.TextBox1.TabIndex = 21
        Me.TextBox1.Text = "12/31/2003"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(72, 78)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(72, 20)
        Me.TextBox2.TabIndex = 20
        Me.TextBox2.Text = "1/1/1990"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(266, 82)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 16)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "End date:"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(12, 82)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 16)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Start date:"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(424, 16)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Source: USGS National Water Information System (NWIS)"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(16, 35)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(240, 20)
        Me.CheckBox1.TabIndex = 16
        Me.CheckBox1.Text = "    9 - Daily Streamflow Data (cfs)"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(438, 286)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(93, 9)
        Me.Label57.TabIndex = 71
        Me.Label57.Text = "photo from www.usgs.gov"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(411, 213)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(119, 73)
        Me.PictureBox11.TabIndex = 70
        Me.PictureBox11.TabStop = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(396, 372)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(131, 9)
        Me.Label58.TabIndex = 69
        Me.Label58.Text = "Sample Hydrology Institute"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(396, 356)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(135, 9)
        Me.Label59.TabIndex = 68
        Me.Label59.Text = "Created by Jordan Sample"
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(482, 301)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(49, 52)
        Me.PictureBox12.TabIndex = 67
        Me.PictureBox12.TabStop = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(47, 16)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(240, 22)
        Me.CheckBox3.TabIndex = 66
        Me.CheckBox3.Text = "999 - Other WaterML web services"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(45, 50)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(360, 16)
        Me.Label60.TabIndex = 65
        Me.Label60.Text = "Please enter the URL of the web service WSDL (e.g. NWISDV)."
        '
        'ComboBox3
        '
        Me.ComboBox3.Enabled = False
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(48, 69)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(448, 21)
        Me.ComboBox3.TabIndex = 64
        Me.ComboBox3.Text = "(Select Webservice WSDL or type in your own)"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(167, 362)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(64, 16)
        Me.Label61.TabIndex = 63
        Me.Label61.Text = "TSTypeID"
        '
        'TextBox12
        '
        Me.TextBox12.Enabled = False
        Me.TextBox12.Location = New System.Drawing.Point(239, 359)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(48, 20)
        Me.TextBox12.TabIndex = 62
        Me.TextBox12.Text = "999"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(45, 338)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(416, 18)
        Me.Label62.TabIndex = 61
        Me.Label62.Text = "Please specify HydroID and TSTypeID to identfy the downloaded time series."
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(46, 362)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(64, 16)
        Me.Label63.TabIndex = 60
        Me.Label63.Text = "HydroID"
        '
        'TextBox13
        '
        Me.TextBox13.Enabled = False
        Me.TextBox13.Location = New System.Drawing.Point(110, 359)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(48, 20)
        Me.TextBox13.TabIndex = 59
        Me.TextBox13.Text = "-999"
        '
        'TextBox14
        '
        Me.TextBox14.Enabled = False
        Me.TextBox14.Location = New System.Drawing.Point(48, 119)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(448, 20)
        Me.TextBox14.TabIndex = 58
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(45, 100)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(360, 16)
        Me.Label64.TabIndex = 57
        Me.Label64.Text = "Please enter the name of the desired web service (e.g. NWISDV)."
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(45, 310)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(112, 20)
        Me.Label65.TabIndex = 56
        Me.Label65.Text = "Authentication Code:"
        '
        'TextBox15
        '
        Me.TextBox15.Enabled = False
        Me.TextBox15.Location = New System.Drawing.Point(169, 310)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(216, 20)
        Me.TextBox15.TabIndex = 55
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(45, 286)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(88, 24)
        Me.Label66.TabIndex = 54
        Me.Label66.Text = "End Date:"
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.Location = New System.Drawing.Point(169, 286)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(216, 20)
        Me.TextBox16.TabIndex = 53
        Me.TextBox16.Text = "YYYY-MM-DD"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(45, 262)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(88, 24)
        Me.Label67.TabIndex = 52
        Me.Label67.Text = "Start Date:"
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Location = New System.Drawing.Point(169, 262)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(216, 20)
        Me.TextBox17.TabIndex = 51
        Me.TextBox17.Text = "YYYY-MM-DD"
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(45, 238)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(53, 24)
        Me.Label68.TabIndex = 50
        Me.Label68.Text = "Variable:"
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Location = New System.Drawing.Point(169, 236)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(216, 20)
        Me.TextBox18.TabIndex = 49
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(45, 214)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(53, 24)
        Me.Label69.TabIndex = 48
        Me.Label69.Text = "Location:"
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(45, 190)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(416, 17)
        Me.Label70.TabIndex = 47
        Me.Label70.Text = "Please enter the parameters for the web method (handles up to 5 parameters)."
        '
        'TextBox19
        '
        Me.TextBox19.Enabled = False
        Me.TextBox19.Location = New System.Drawing.Point(48, 165)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(448, 20)
        Me.TextBox19.TabIndex = 46
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(46, 144)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(456, 18)
        Me.Label71.TabIndex = 45
        Me.Label71.Text = "Please enter the name of the desired web method (e.g. GetValues) within the web se" & _
            "rvice."
        '
        'TextBox20
        '
        Me.TextBox20.Enabled = False
        Me.TextBox20.Location = New System.Drawing.Point(169, 210)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(216, 20)
        Me.TextBox20.TabIndex = 41
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(47, 16)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(240, 22)
        Me.CheckBox2.TabIndex = 66
        Me.CheckBox2.Text = "999 - Other WaterML web services"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(45, 50)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(360, 16)
        Me.Label42.TabIndex = 65
        Me.Label42.Text = "Please enter the URL of the web service WSDL (e.g. NWISDV)."
        '
        'ComboBox2
        '
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(48, 69)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(448, 21)
        Me.ComboBox2.TabIndex = 64
        Me.ComboBox2.Text = "(Select Webservice WSDL or type in your own)"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(167, 362)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(64, 16)
        Me.Label43.TabIndex = 63
        Me.Label43.Text = "TSTypeID"
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(239, 359)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(48, 20)
        Me.TextBox3.TabIndex = 62
        Me.TextBox3.Text = "999"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(45, 338)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(416, 18)
        Me.Label44.TabIndex = 61
        Me.Label44.Text = "Please specify HydroID and TSTypeID to identfy the downloaded time series."
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(46, 362)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(64, 16)
        Me.Label45.TabIndex = 60
        Me.Label45.Text = "HydroID"
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(110, 359)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(48, 20)
        Me.TextBox4.TabIndex = 59
        Me.TextBox4.Text = "-999"
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(48, 119)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(448, 20)
        Me.TextBox5.TabIndex = 58
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(45, 100)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(360, 16)
        Me.Label46.TabIndex = 57
        Me.Label46.Text = "Please enter the name of the desired web service (e.g. NWISDV)."
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(45, 310)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(112, 20)
        Me.Label47.TabIndex = 56
        Me.Label47.Text = "Authentication Code:"
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(169, 310)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(216, 20)
        Me.TextBox6.TabIndex = 55
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(45, 286)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(88, 24)
        Me.Label48.TabIndex = 54
        Me.Label48.Text = "End Date:"
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(169, 286)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(216, 20)
        Me.TextBox7.TabIndex = 53
        Me.TextBox7.Text = "YYYY-MM-DD"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(45, 262)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(88, 24)
        Me.Label49.TabIndex = 52
        Me.Label49.Text = "Start Date:"
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(169, 262)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(216, 20)
        Me.TextBox8.TabIndex = 51
        Me.TextBox8.Text = "YYYY-MM-DD"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(45, 238)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(53, 24)
        Me.Label50.TabIndex = 50
        Me.Label50.Text = "Variable:"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(45, 190)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(416, 17)
        Me.Label51.TabIndex = 47
        Me.Label51.Text = "Please enter the parameters for the web method (handles up to 5 parameters)."
        '
        'TextBox9
        '
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(48, 165)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(448, 20)
        Me.TextBox9.TabIndex = 46
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(46, 144)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(456, 18)
        Me.Label52.TabIndex = 45
        Me.Label52.Text = "Please enter the name of the desired web method (e.g. GetValues) within the web se" & _
            "rvice."
        '
        'TextBox10
        '
        Me.TextBox10.Enabled = False
        Me.TextBox10.Location = New System.Drawing.Point(169, 210)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(216, 20)
        Me.TextBox10.TabIndex = 41
        '
        'TextBox11
        '
        Me.TextBox11.Enabled = False
        Me.TextBox11.Location = New System.Drawing.Point(169, 236)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(216, 20)
        Me.TextBox11.TabIndex = 49
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(438, 286)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(93, 9)
        Me.Label53.TabIndex = 71
        Me.Label53.Text = "photo from www.usgs.gov"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(411, 213)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(119, 73)
        Me.PictureBox9.TabIndex = 70
        Me.PictureBox9.TabStop = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(396, 372)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(131, 9)
        Me.Label54.TabIndex = 69
        Me.Label54.Text = "Sample Hydrology Institute"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(396, 356)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(135, 9)
        Me.Label55.TabIndex = 68
        Me.Label55.Text = "Created by Jordan Sample"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(482, 301)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(49, 52)
        Me.PictureBox10.TabIndex = 67
        Me.PictureBox10.TabStop = False
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(45, 214)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(53, 24)
        Me.Label56.TabIndex = 48
        Me.Label56.Text = "Location:"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label83)
        Me.TabPage6.Controls.Add(Me.Label84)
        Me.TabPage6.Controls.Add(Me.PictureBox13)
        Me.TabPage6.Controls.Add(Me.Label85)
        Me.TabPage6.Controls.Add(Me.PictureBox14)
        Me.TabPage6.Controls.Add(Me.GroupBox1)
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(537, 390)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Atmospheric"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(16, 371)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(131, 9)
        Me.Label83.TabIndex = 11
        Me.Label83.Text = "Sample Hydrology Institute"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(16, 355)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(135, 9)
        Me.Label84.TabIndex = 10
        Me.Label84.Text = "Created by Jordan Sample"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(478, 316)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(49, 52)
        Me.PictureBox13.TabIndex = 9
        Me.PictureBox13.TabStop = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(316, 371)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(148, 9)
        Me.Label85.TabIndex = 8
        Me.Label85.Text = "photo from www.free-pictures-photos.com"
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(318, 271)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(147, 97)
        Me.PictureBox14.TabIndex = 7
        Me.PictureBox14.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.Label87)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 188)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(524, 81)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Forecasted Values"
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(8, 59)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(440, 16)
        Me.Label86.TabIndex = 2
        Me.Label86.Text = "* Note that forecasts are in zulu time (Greenwich Mean Time)."
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(16, 35)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(352, 21)
        Me.CheckBox5.TabIndex = 1
        Me.CheckBox5.Text = "    8 - Total Precipitation (kg m-2 or mm rainfall)"
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(8, 16)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(424, 16)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Source: UNIDATA North American Model 12KM - at 3-hour intervals for the next 3.5 " & _
            "days"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox30)
        Me.GroupBox4.Controls.Add(Me.TextBox31)
        Me.GroupBox4.Controls.Add(Me.Label88)
        Me.GroupBox4.Controls.Add(Me.Label89)
        Me.GroupBox4.Controls.Add(Me.CheckBox6)
        Me.GroupBox4.Controls.Add(Me.CheckBox7)
        Me.GroupBox4.Controls.Add(Me.CheckBox8)
        Me.GroupBox4.Controls.Add(Me.CheckBox9)
        Me.GroupBox4.Controls.Add(Me.CheckBox10)
        Me.GroupBox4.Controls.Add(Me.CheckBox11)
        Me.GroupBox4.Controls.Add(Me.CheckBox12)
        Me.GroupBox4.Controls.Add(Me.Label90)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(524, 176)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Historical Data"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(328, 144)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(72, 20)
        Me.TextBox30.TabIndex = 11
        Me.TextBox30.Text = "12/31/2003"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(72, 144)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(72, 20)
        Me.TextBox31.TabIndex = 10
        Me.TextBox31.Text = "1/1/1990"
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(272, 144)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(56, 16)
        Me.Label88.TabIndex = 9
        Me.Label88.Text = "End date:"
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(16, 144)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(56, 16)
        Me.Label89.TabIndex = 8
        Me.Label89.Text = "Start date:"
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(272, 88)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(184, 18)
        Me.CheckBox6.TabIndex = 7
        Me.CheckBox6.Text = "    7 - Day length (s)"
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(272, 64)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(214, 16)
        Me.CheckBox7.TabIndex = 6
        Me.CheckBox7.Text = "    6 - Solar Radiation (SRAD) (W m -2)"
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(272, 40)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(192, 16)
        Me.CheckBox8.TabIndex = 5
        Me.CheckBox8.Text = "    5 - Vapor Pressure Deficit (Pa)"
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(16, 112)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(288, 26)
        Me.CheckBox9.TabIndex = 4
        Me.CheckBox9.Text = "    4 - Precipitation (cm)"
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(16, 88)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(256, 18)
        Me.CheckBox10.TabIndex = 3
        Me.CheckBox10.Text = "    3 - Average temperature during day (deg C)"
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(240, 18)
        Me.CheckBox11.TabIndex = 2
        Me.CheckBox11.Text = "    2 - Daily minimum temperature (deg C)"
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(16, 40)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(248, 16)
        Me.CheckBox12.TabIndex = 0
        Me.CheckBox12.Text = "    1 - Daily maximum temperature (deg C)"
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(16, 16)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(440, 16)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "Source: Daymet - Data available from 1/1/1980 to 12/31/2003."
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label91)
        Me.TabPage7.Controls.Add(Me.Label92)
        Me.TabPage7.Controls.Add(Me.PictureBox15)
        Me.TabPage7.Controls.Add(Me.Label93)
        Me.TabPage7.Controls.Add(Me.PictureBox16)
        Me.TabPage7.Controls.Add(Me.GroupBox5)
        Me.TabPage7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(537, 390)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "Surface"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(16, 372)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(131, 9)
        Me.Label91.TabIndex = 21
        Me.Label91.Text = "Sample Hydrology Institute"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(16, 356)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(135, 9)
        Me.Label92.TabIndex = 20
        Me.Label92.Text = "Created by Jordan Sample"
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(478, 316)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(49, 52)
        Me.PictureBox15.TabIndex = 19
        Me.PictureBox15.TabStop = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(372, 371)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(93, 9)
        Me.Label93.TabIndex = 18
        Me.Label93.Text = "photo from www.usgs.gov"
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(303, 258)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(162, 110)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 17
        Me.PictureBox16.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label94)
        Me.GroupBox5.Controls.Add(Me.ComboBox5)
        Me.GroupBox5.Controls.Add(Me.TextBox32)
        Me.GroupBox5.Controls.Add(Me.TextBox33)
        Me.GroupBox5.Controls.Add(Me.Label95)
        Me.GroupBox5.Controls.Add(Me.Label96)
        Me.GroupBox5.Controls.Add(Me.Label97)
        Me.GroupBox5.Controls.Add(Me.CheckBox13)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(532, 106)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Streamflow Data"
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(213, 35)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(158, 40)
        Me.Label94.TabIndex = 23
        Me.Label94.Text = "Please select field that contains USGS gage number:"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Location = New System.Drawing.Point(377, 35)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox5.TabIndex = 22
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(328, 78)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(72, 20)
        Me.TextBox32.TabIndex = 21
        Me.TextBox32.Text = "12/31/2003"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(72, 78)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(72, 20)
        Me.TextBox33.TabIndex = 20
        Me.TextBox33.Text = "1/1/1990"
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(266, 82)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(56, 16)
        Me.Label95.TabIndex = 19
        Me.Label95.Text = "End date:"
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(12, 82)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(56, 16)
        Me.Label96.TabIndex = 18
        Me.Label96.Text = "Start date:"
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(8, 16)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(424, 16)
        Me.Label97.TabIndex = 17
        Me.Label97.Text = "Source: USGS National Water Information System (NWIS)"
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(16, 35)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(240, 20)
        Me.CheckBox13.TabIndex = 16
        Me.CheckBox13.Text = "    9 - Daily Streamflow Data (cfs)"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label98)
        Me.TabPage8.Controls.Add(Me.Label99)
        Me.TabPage8.Controls.Add(Me.PictureBox17)
        Me.TabPage8.Controls.Add(Me.Label100)
        Me.TabPage8.Controls.Add(Me.PictureBox18)
        Me.TabPage8.Controls.Add(Me.GroupBox6)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(537, 390)
        Me.TabPage8.TabIndex = 2
        Me.TabPage8.Text = "Subsurface"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(17, 374)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(131, 9)
        Me.Label98.TabIndex = 23
        Me.Label98.Text = "Sample Hydrology Institute"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(17, 358)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(135, 9)
        Me.Label99.TabIndex = 22
        Me.Label99.Text = "Created by Jordan Sample"
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(478, 318)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(49, 52)
        Me.PictureBox17.TabIndex = 20
        Me.PictureBox17.TabStop = False
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(372, 373)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(93, 9)
        Me.Label100.TabIndex = 19
        Me.Label100.Text = "photo from www.usgs.gov"
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(313, 253)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(152, 117)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 18
        Me.PictureBox18.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label101)
        Me.GroupBox6.Controls.Add(Me.ComboBox6)
        Me.GroupBox6.Controls.Add(Me.TextBox34)
        Me.GroupBox6.Controls.Add(Me.TextBox35)
        Me.GroupBox6.Controls.Add(Me.Label102)
        Me.GroupBox6.Controls.Add(Me.Label103)
        Me.GroupBox6.Controls.Add(Me.Label104)
        Me.GroupBox6.Controls.Add(Me.CheckBox14)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(532, 106)
        Me.GroupBox6.TabIndex = 17
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Groundwater Data"
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(213, 35)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(158, 40)
        Me.Label101.TabIndex = 23
        Me.Label101.Text = "Please select field that contains USGS gage number:"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Location = New System.Drawing.Point(377, 35)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox6.TabIndex = 22
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(328, 78)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(72, 20)
        Me.TextBox34.TabIndex = 21
        Me.TextBox34.Text = "12/31/2003"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(72, 78)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(72, 20)
        Me.TextBox35.TabIndex = 20
        Me.TextBox35.Text = "1/1/1990"
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(266, 82)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(56, 16)
        Me.Label102.TabIndex = 19
        Me.Label102.Text = "End date:"
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(12, 82)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(56, 16)
        Me.Label103.TabIndex = 18
        Me.Label103.Text = "Start date:"
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(8, 16)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(424, 16)
        Me.Label104.TabIndex = 17
        Me.Label104.Text = "Source: USGS National Water Information System (NWIS)"
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(16, 35)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(191, 37)
        Me.CheckBox14.TabIndex = 16
        Me.CheckBox14.Text = "    10 - Depth to water level, feet                below land surface"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Label105)
        Me.TabPage9.Controls.Add(Me.PictureBox19)
        Me.TabPage9.Controls.Add(Me.Label106)
        Me.TabPage9.Controls.Add(Me.Label107)
        Me.TabPage9.Controls.Add(Me.PictureBox20)
        Me.TabPage9.Controls.Add(Me.CheckBox15)
        Me.TabPage9.Controls.Add(Me.Label108)
        Me.TabPage9.Controls.Add(Me.ComboBox7)
        Me.TabPage9.Controls.Add(Me.Label109)
        Me.TabPage9.Controls.Add(Me.TextBox36)
        Me.TabPage9.Controls.Add(Me.Label110)
        Me.TabPage9.Controls.Add(Me.Label111)
        Me.TabPage9.Controls.Add(Me.TextBox37)
        Me.TabPage9.Controls.Add(Me.TextBox38)
        Me.TabPage9.Controls.Add(Me.Label112)
        Me.TabPage9.Controls.Add(Me.Label113)
        Me.TabPage9.Controls.Add(Me.TextBox39)
        Me.TabPage9.Controls.Add(Me.Label114)
        Me.TabPage9.Controls.Add(Me.TextBox40)
        Me.TabPage9.Controls.Add(Me.Label115)
        Me.TabPage9.Controls.Add(Me.TextBox41)
        Me.TabPage9.Controls.Add(Me.Label116)
        Me.TabPage9.Controls.Add(Me.TextBox42)
        Me.TabPage9.Controls.Add(Me.Label117)
        Me.TabPage9.Controls.Add(Me.Label118)
        Me.TabPage9.Controls.Add(Me.TextBox43)
        Me.TabPage9.Controls.Add(Me.Label119)
        Me.TabPage9.Controls.Add(Me.TextBox44)
        Me.TabPage9.Cursor = System.Windows.Forms.Cursors.No
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(537, 390)
        Me.TabPage9.TabIndex = 3
        Me.TabPage9.Text = "Custom (Single Point)"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(438, 286)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(93, 9)
        Me.Label105.TabIndex = 71
        Me.Label105.Text = "photo from www.usgs.gov"
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(411, 213)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(119, 73)
        Me.PictureBox19.TabIndex = 70
        Me.PictureBox19.TabStop = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(396, 372)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(131, 9)
        Me.Label106.TabIndex = 69
        Me.Label106.Text = "Sample Hydrology Institute"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(396, 356)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(135, 9)
        Me.Label107.TabIndex = 68
        Me.Label107.Text = "Created by Jordan Sample"
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(482, 301)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(49, 52)
        Me.PictureBox20.TabIndex = 67
        Me.PictureBox20.TabStop = False
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(47, 16)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(240, 22)
        Me.CheckBox15.TabIndex = 66
        Me.CheckBox15.Text = "999 - Other WaterML web services"
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(45, 50)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(360, 16)
        Me.Label108.TabIndex = 65
        Me.Label108.Text = "Please enter the URL of the web service WSDL (e.g. NWISDV)."
        '
        'ComboBox7
        '
        Me.ComboBox7.Enabled = False
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(48, 69)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(448, 21)
        Me.ComboBox7.TabIndex = 64
        Me.ComboBox7.Text = "(Select Webservice WSDL or type in your own)"
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(167, 362)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(64, 16)
        Me.Label109.TabIndex = 63
        Me.Label109.Text = "TSTypeID"
        '
        'TextBox36
        '
        Me.TextBox36.Enabled = False
        Me.TextBox36.Location = New System.Drawing.Point(239, 359)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(48, 20)
        Me.TextBox36.TabIndex = 62
        Me.TextBox36.Text = "999"
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(45, 338)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(416, 18)
        Me.Label110.TabIndex = 61
        Me.Label110.Text = "Please specify HydroID and TSTypeID to identfy the downloaded time series."
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(46, 362)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(64, 16)
        Me.Label111.TabIndex = 60
        Me.Label111.Text = "HydroID"
        '
        'TextBox37
        '
        Me.TextBox37.Enabled = False
        Me.TextBox37.Location = New System.Drawing.Point(110, 359)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(48, 20)
        Me.TextBox37.TabIndex = 59
        Me.TextBox37.Text = "-999"
        '
        'TextBox38
        '
        Me.TextBox38.Enabled = False
        Me.TextBox38.Location = New System.Drawing.Point(48, 119)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(448, 20)
        Me.TextBox38.TabIndex = 58
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(45, 100)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(360, 16)
        Me.Label112.TabIndex = 57
        Me.Label112.Text = "Please enter the name of the desired web service (e.g. NWISDV)."
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(45, 310)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(112, 20)
        Me.Label113.TabIndex = 56
        Me.Label113.Text = "Authentication Code:"
        '
        'TextBox39
        '
        Me.TextBox39.Enabled = False
        Me.TextBox39.Location = New System.Drawing.Point(169, 310)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(216, 20)
        Me.TextBox39.TabIndex = 55
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(45, 286)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(88, 24)
        Me.Label114.TabIndex = 54
        Me.Label114.Text = "End Date:"
        '
        'TextBox40
        '
        Me.TextBox40.Enabled = False
        Me.TextBox40.Location = New System.Drawing.Point(169, 286)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(216, 20)
        Me.TextBox40.TabIndex = 53
        Me.TextBox40.Text = "YYYY-MM-DD"
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(45, 262)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(88, 24)
        Me.Label115.TabIndex = 52
        Me.Label115.Text = "Start Date:"
        '
        'TextBox41
        '
        Me.TextBox41.Enabled = False
        Me.TextBox41.Location = New System.Drawing.Point(169, 262)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(216, 20)
        Me.TextBox41.TabIndex = 51
        Me.TextBox41.Text = "YYYY-MM-DD"
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(45, 238)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(53, 24)
        Me.Label116.TabIndex = 50
        Me.Label116.Text = "Variable:"
        '
        'TextBox42
        '
        Me.TextBox42.Enabled = False
        Me.TextBox42.Location = New System.Drawing.Point(169, 236)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(216, 20)
        Me.TextBox42.TabIndex = 49
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(45, 214)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(53, 24)
        Me.Label117.TabIndex = 48
        Me.Label117.Text = "Location:"
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(45, 190)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(416, 17)
        Me.Label118.TabIndex = 47
        Me.Label118.Text = "Please enter the parameters for the web method (handles up to 5 parameters)."
        '
        'TextBox43
        '
        Me.TextBox43.Enabled = False
        Me.TextBox43.Location = New System.Drawing.Point(48, 165)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(448, 20)
        Me.TextBox43.TabIndex = 46
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(46, 144)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(456, 18)
        Me.Label119.TabIndex = 45
        Me.Label119.Text = "Please enter the name of the desired web method (e.g. GetValues) within the web se" & _
            "rvice."
        '
        'TextBox44
        '
        Me.TextBox44.Enabled = False
        Me.TextBox44.Location = New System.Drawing.Point(169, 210)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(216, 20)
        Me.TextBox44.TabIndex = 41
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Label120)
        Me.TabPage10.Controls.Add(Me.CheckBox16)
        Me.TabPage10.Controls.Add(Me.Label121)
        Me.TabPage10.Controls.Add(Me.ComboBox8)
        Me.TabPage10.Controls.Add(Me.TextBox45)
        Me.TabPage10.Controls.Add(Me.Label122)
        Me.TabPage10.Controls.Add(Me.TextBox46)
        Me.TabPage10.Controls.Add(Me.TextBox47)
        Me.TabPage10.Controls.Add(Me.Label123)
        Me.TabPage10.Controls.Add(Me.Label124)
        Me.TabPage10.Controls.Add(Me.TextBox48)
        Me.TabPage10.Controls.Add(Me.Label125)
        Me.TabPage10.Controls.Add(Me.TextBox49)
        Me.TabPage10.Controls.Add(Me.Label126)
        Me.TabPage10.Controls.Add(Me.TextBox50)
        Me.TabPage10.Controls.Add(Me.Label127)
        Me.TabPage10.Controls.Add(Me.TextBox51)
        Me.TabPage10.Controls.Add(Me.Label128)
        Me.TabPage10.Controls.Add(Me.Label129)
        Me.TabPage10.Controls.Add(Me.TextBox52)
        Me.TabPage10.Controls.Add(Me.Label130)
        Me.TabPage10.Controls.Add(Me.TextBox53)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(537, 390)
        Me.TabPage10.TabIndex = 4
        Me.TabPage10.Text = "Custom (Multiple Points)"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(376, 354)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(135, 9)
        Me.Label120.TabIndex = 90
        Me.Label120.Text = "Created by Jordan Sample"
        '
        'CheckBox16
        '
        Me.CheckBox16.Location = New System.Drawing.Point(27, 14)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(240, 22)
        Me.CheckBox16.TabIndex = 89
        Me.CheckBox16.Text = "999 - Other WaterML web services"
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(25, 48)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(360, 16)
        Me.Label121.TabIndex = 88
        Me.Label121.Text = "Please enter the URL of the web service WSDL (e.g. NWISDV)."
        '
        'ComboBox8
        '
        Me.ComboBox8.Enabled = False
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(28, 67)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(448, 21)
        Me.ComboBox8.TabIndex = 87
        Me.ComboBox8.Text = "(Select Webservice WSDL or type in your own)"
        '
        'TextBox45
        '
        Me.TextBox45.Enabled = False
        Me.TextBox45.Location = New System.Drawing.Point(219, 357)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(48, 20)
        Me.TextBox45.TabIndex = 86
        Me.TextBox45.Text = "999"
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(25, 336)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(416, 18)
        Me.Label122.TabIndex = 85
        Me.Label122.Text = "Please specify HydroID and TSTypeID to identfy the downloaded time series."
        '
        'TextBox46
        '
        Me.TextBox46.Enabled = False
        Me.TextBox46.Location = New System.Drawing.Point(90, 357)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(48, 20)
        Me.TextBox46.TabIndex = 84
        Me.TextBox46.Text = "-999"
        '
        'TextBox47
        '
        Me.TextBox47.Enabled = False
        Me.TextBox47.Location = New System.Drawing.Point(28, 117)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(448, 20)
        Me.TextBox47.TabIndex = 83
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(25, 98)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(360, 16)
        Me.Label123.TabIndex = 82
        Me.Label123.Text = "Please enter the name of the desired web service (e.g. NWISDV)."
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(25, 308)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(112, 20)
        Me.Label124.TabIndex = 81
        Me.Label124.Text = "Authentication Code:"
        '
        'TextBox48
        '
        Me.TextBox48.Enabled = False
        Me.TextBox48.Location = New System.Drawing.Point(149, 308)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(216, 20)
        Me.TextBox48.TabIndex = 80
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(25, 284)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(88, 24)
        Me.Label125.TabIndex = 79
        Me.Label125.Text = "End Date:"
        '
        'TextBox49
        '
        Me.TextBox49.Enabled = False
        Me.TextBox49.Location = New System.Drawing.Point(149, 284)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(216, 20)
        Me.TextBox49.TabIndex = 78
        Me.TextBox49.Text = "YYYY-MM-DD"
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(25, 260)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(88, 24)
        Me.Label126.TabIndex = 77
        Me.Label126.Text = "Start Date:"
        '
        'TextBox50
        '
        Me.TextBox50.Enabled = False
        Me.TextBox50.Location = New System.Drawing.Point(149, 260)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(216, 20)
        Me.TextBox50.TabIndex = 76
        Me.TextBox50.Text = "YYYY-MM-DD"
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(25, 236)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(53, 24)
        Me.Label127.TabIndex = 75
        Me.Label127.Text = "Variable:"
        '
        'TextBox51
        '
        Me.TextBox51.Enabled = False
        Me.TextBox51.Location = New System.Drawing.Point(149, 234)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(216, 20)
        Me.TextBox51.TabIndex = 74
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(25, 212)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(53, 24)
        Me.Label128.TabIndex = 73
        Me.Label128.Text = "Location:"
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(25, 188)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(416, 17)
        Me.Label129.TabIndex = 72
        Me.Label129.Text = "Please enter the parameters for the web method (handles up to 5 parameters)."
        '
        'TextBox52
        '
        Me.TextBox52.Enabled = False
        Me.TextBox52.Location = New System.Drawing.Point(28, 163)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(448, 20)
        Me.TextBox52.TabIndex = 71
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(26, 142)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(456, 18)
        Me.Label130.TabIndex = 70
        Me.Label130.Text = "Please enter the name of the desired web method (e.g. GetValues) within the web se" & _
            "rvice."
        '
        'TextBox53
        '
        Me.TextBox53.Enabled = False
        Me.TextBox53.Location = New System.Drawing.Point(149, 208)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(216, 20)
        Me.TextBox53.TabIndex = 69
        '
        'HydroGET
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(565, 631)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Browse_button)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ID_field)
        Me.Controls.Add(Me.cancel_button)
        Me.Controls.Add(Me.OK_Button1)
        Me.Controls.Add(Me.AppendOption)
        Me.Controls.Add(Me.ReplaceOption)
        Me.Controls.Add(Me.exportpath)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.input_layer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HydroGET"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "HydroGET"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
