' Declares the control fields of a Windows Forms dialog, builds it through the constructor and
' releases its component container on disposal. The controls cover picking an input layer and ID
' field, an export path with a replace or append choice, tab pages of start and end date boxes
' beside checkboxes for the series to fetch, and five free-form parameter boxes. Every field is
' Friend WithEvents, so other code in the assembly can read it and handlers declared with Handles
' attach to whatever control the field holds. None of the imported namespaces is used by the
' members here.
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports System.Drawing
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.DataSourcesGDB
Imports HydroObjects
Imports System.Windows.Forms
Imports ESRI.ArcGIS.Display

Partial Public Class HydroGET
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' The order matters: base Form construction runs first, then InitializeComponent assigns the
    ''' control fields, so any setup that reads those fields must come after that call or it will
    ''' find Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, where other managed objects
        ' may already be finalized, so only the True path touches components.
        If disposing Then
            ' components stays Nothing when nothing was ever added to the container, and the check
            ' avoids a NullReferenceException in that case.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' This runs on both paths so the base Form always releases its own window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new ComboBox to it detaches Handles-bound
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents input_layer As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents exportpath As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ReplaceOption and AppendOption are separate RadioButton fields, and a reader must check each
    ''' one's Checked value to learn the chosen mode.
    ''' </summary>
    Friend WithEvents ReplaceOption As System.Windows.Forms.RadioButton
    Friend WithEvents AppendOption As System.Windows.Forms.RadioButton
    Friend WithEvents OK_Button1 As System.Windows.Forms.Button
    Friend WithEvents cancel_button As System.Windows.Forms.Button
    Friend WithEvents ID_field As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The OpenFileDialog is a component rather than a child control, so it lives in no tab page
    ''' and shows only when ShowDialog is called.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' TabControl1 hosts the four TabPage fields declared below, and only the selected page's
    ''' controls are visible at any one time.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents U_totprecip As System.Windows.Forms.CheckBox
    Friend WithEvents Unidata_label As System.Windows.Forms.Label
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The date fields are plain TextBox controls, so the user can type any text, and whatever
    ''' reads them must parse and validate the value itself.
    ''' </summary>
    Friend WithEvents Enddate_box As System.Windows.Forms.TextBox
    Friend WithEvents Startdate_box As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents D_daylength As System.Windows.Forms.CheckBox
    Friend WithEvents D_solar As System.Windows.Forms.CheckBox
    Friend WithEvents D_vapor As System.Windows.Forms.CheckBox
    Friend WithEvents D_precip As System.Windows.Forms.CheckBox
    Friend WithEvents D_avgtemp As System.Windows.Forms.CheckBox
    Friend WithEvents D_mintemp As System.Windows.Forms.CheckBox
    Friend WithEvents D_maxtemp As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' The regular and groundwater tabs each have their own ID combo and date pair, so the values
    ''' on one tab have no effect on the other.
    ''' </summary>
    Friend WithEvents USGS_ID_Field As System.Windows.Forms.ComboBox
    Friend WithEvents USGS_Enddate_Box As System.Windows.Forms.TextBox
    Friend WithEvents USGS_Startdate_Box As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents USGS_DailyStreamFlow As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents USGS_GW_ID_Field As System.Windows.Forms.ComboBox
    Friend WithEvents USGS_GW_Enddate_Box As System.Windows.Forms.TextBox
    Friend WithEvents USGS_GW_Startdate_Box As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents USGS_GW_level As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents AdvWSDL_box As System.Windows.Forms.ComboBox
    Friend WithEvents labelTSTypeID As System.Windows.Forms.Label
    Friend WithEvents advTSTypeID As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents labelhydro As System.Windows.Forms.Label
    Friend WithEvents AdvHydroID As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' The five parameter boxes run from AdvParam5_box up to AdvParam1_box, and each pairs with one
    ''' of the labels declared between them.
    ''' </summary>
    Friend WithEvents AdvParam5_box As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents AdvParam4_box As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents AdvParam3_box As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents AdvParam2_box As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents AdvParam1_box As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Custom_SinglePoint As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The eight PictureBox fields and the numbered labels around them have no event-bearing role
    ''' beyond what WithEvents allows.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Label41 is the last field, and any new control declared here must also be created and
    ''' parented in InitializeComponent before it can appear on the form.
    ''' </summary>
    Friend WithEvents Label41 As System.Windows.Forms.Label
#End Region

End Class
