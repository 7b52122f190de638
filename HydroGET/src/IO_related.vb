Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.DataSourcesGDB

Module IO_related


  Public g_TSForm As HydroGET
  ''' <summary>
  ''' The key is the layer's position in input_layer (0, 1, 2 and so on), so Item(SelectedIndex)
  ''' returns the layer shown at that position.
  ''' </summary>
  Public LayerList As New System.Collections.SortedList

  Public Sub Populate_Layers(ByVal AppRef As IApplication)
    'When the form is first opened, this sub will load the available point layers into the combobox
    'It also sets the general global variables for the form

    'If the form hasn't already been initialized, it will be initialized and the variables will be set now
    If g_TSForm Is Nothing Then
      ' Created only once; later calls reuse this form along with the items already in its
      ' comboboxes.
      g_TSForm = New HydroGET
    End If

    Dim pMxDocument As IMxDocument
    Dim pMap As IMap
    Dim pFeatureLayer As IFeatureLayer
    Dim pFeatureClass As IFeatureClass
    Dim pEnumLayer As IEnumLayer
    Dim pLayer As ILayer
    Dim CurrentLayer As Integer

    'populate input_layer combobox with point featureclasses only
    LayerList.Clear()
    g_TSForm.input_layer.Items.Clear()
    pMxDocument = AppRef.Document
    pMap = pMxDocument.FocusMap
    ' Nothing as the type filter returns every layer, and True recurses into group layers, so
    ' point layers inside groups are listed too.
    pEnumLayer = pMap.Layers(Nothing, True)
    pEnumLayer.Reset()
    pLayer = pEnumLayer.Next
    CurrentLayer = 0
    While Not (pLayer Is Nothing)
      If TypeOf pLayer Is IFeatureLayer Then
        pFeatureLayer = pLayer
        If Not pFeatureLayer.FeatureClass Is Nothing Then
          pFeatureClass = pFeatureLayer.FeatureClass
          If pFeatureClass.ShapeType = esriGeometryType.esriGeometryPoint Then
            g_TSForm.input_layer.Items.Add(pLayer.Name)
            ' Key and combobox index stay equal because both are added together, and only for
            ' point layers.
            LayerList.Add(CurrentLayer, pLayer)
            CurrentLayer = CurrentLayer + 1
          End If
        End If
      End If
      pLayer = pEnumLayer.Next
    End While
    If g_TSForm.input_layer.Items.Count > 0 Then
      ' Selecting index 0 raises SelectedIndexChanged, which runs Populate_Fields, so LayerList
      ' must already be filled at this point. With no point layer, the exception is raised before
      ' the export path and service list are set.
      g_TSForm.input_layer.SelectedIndex = 0
    Else
      Throw New Exception("Point feature class is required for this command.  No point feature classes found in the current map.")
    End If


    'GUI related variables to set at load time
    g_TSForm.exportpath.Text = "[Please enter or browse for geodatabase pathname]"

    'Cuahsi 1.0 web services
    'be sure to keep the combo box indices to match
    If g_TSForm.AdvWSDL_box.Items.Count < 2 Then
      ' The Count guard stops the list from growing each time the reused form is reopened. Item i
      ' here selects entry i of the 13 sample arrays in Populate_Custom_SinglePoint_inputs.
      g_TSForm.AdvWSDL_box.Items.Add("http://waterdata.example/santafe-flstoret/cuahsi_1_0.asmx?WSDL")
      g_TSForm.AdvWSDL_box.Items.Add("http://waterdata.example/santafe-gwl/cuahsi_1_0.asmx?WSDL")
      g_TSForm.AdvWSDL_box.Items.Add("http://waterdata.example/santafe-ysi/cuahsi_1_0.asmx?WSDL")
      g_TSForm.AdvWSDL_box.Items.Add("http://waterdata.example/santafe-isus/cuahsi_1_0.asmx?WSDL")
      g_TSForm.AdvWSDL_box.Items.Add("http://waterdata.example/santafe-microwavecitra/cuahsi_1_0.asmx?WSDL")
      g_TSForm.AdvWSDL_box.Items.Add("http://ccbay.tamucc.edu/CCBayODWS/cuahsi_1_0.asmx?WSDL")
      g_TSForm.AdvWSDL_box.Items.Add("http://river.sdsc.edu/wateroneflow/NWIS/DailyValues.asmx?wsdl")
      g_TSForm.AdvWSDL_box.Items.Add("http://river.sdsc.edu/wateroneflow/NWIS/Data.asmx?WSDL")
      g_TSForm.AdvWSDL_box.Items.Add("http://river.sdsc.edu/wateroneflow/NWIS/UnitValues.asmx?WSDL")
      g_TSForm.AdvWSDL_box.Items.Add("http://river.sdsc.edu/wateroneflow/NWIS/Groundwater.asmx?WSDL")
      g_TSForm.AdvWSDL_box.Items.Add("http://river.sdsc.edu/wateroneflow/DAYMET/Service.asmx?WSDL")
      g_TSForm.AdvWSDL_box.Items.Add("http://river.sdsc.edu/wateroneflow/MODIS/Service.asmx?WSDL")
      g_TSForm.AdvWSDL_box.Items.Add("http://river.sdsc.edu/wateroneflow/NAM12k/Service.asmx?WSDL")
    End If
  End Sub

  Public Sub Populate_Fields()
    'When the input layer is selected, this sub will populate the combo boxes with appropriate field names

    'set pFeatureClass from the currently selected input layer
    Dim k As Long
    Dim pFeatureLayer As IFeatureLayer
    Dim pFeatureClass As IFeatureClass

    ' Requires a selected layer, because LayerList has no key for index -1.
    pFeatureLayer = LayerList.Item(g_TSForm.input_layer.SelectedIndex)
    pFeatureClass = pFeatureLayer.FeatureClass

    'clear the field from each of the combo boxes
    g_TSForm.ID_field.Items.Clear()
    g_TSForm.USGS_ID_Field.Items.Clear()
    g_TSForm.USGS_GW_ID_Field.Items.Clear()
    g_TSForm.WSDL_field.Items.Clear()
    g_TSForm.Network_field.Items.Clear()
    g_TSForm.SiteCode_field.Items.Clear()
    g_TSForm.Varcode_field.Items.Clear()
    g_TSForm.StartDate_field.Items.Clear()
    g_TSForm.EndDate_field.Items.Clear()
    g_TSForm.AuthCode_field.Items.Clear()
    g_TSForm.HydroID_field.Items.Clear()
    g_TSForm.TSTypeID_field.Items.Clear()
    ' The Shape test is an exact, case-sensitive name match. ID_field also takes only non-string
    ' fields, while the other comboboxes take every field but Shape.
    For k = 0 To pFeatureClass.Fields.FieldCount - 1
      If Not pFeatureClass.Fields.Field(k).Name = "Shape" Then 'do not add the shape field to the comboboxes
        g_TSForm.USGS_ID_Field.Items.Add(pFeatureClass.Fields.Field(k).Name)
        g_TSForm.USGS_GW_ID_Field.Items.Add(pFeatureClass.Fields.Field(k).Name)
        g_TSForm.WSDL_field.Items.Add(pFeatureClass.Fields.Field(k).Name)
        g_TSForm.Network_field.Items.Add(pFeatureClass.Fields.Field(k).Name)
        g_TSForm.SiteCode_field.Items.Add(pFeatureClass.Fields.Field(k).Name)
        g_TSForm.Varcode_field.Items.Add(pFeatureClass.Fields.Field(k).Name)
        g_TSForm.StartDate_field.Items.Add(pFeatureClass.Fields.Field(k).Name)
        g_TSForm.EndDate_field.Items.Add(pFeatureClass.Fields.Field(k).Name)
        g_TSForm.AuthCode_field.Items.Add(pFeatureClass.Fields.Field(k).Name)
        g_TSForm.HydroID_field.Items.Add(pFeatureClass.Fields.Field(k).Name)
        g_TSForm.TSTypeID_field.Items.Add(pFeatureClass.Fields.Field(k).Name)
        'dont add text fields to the ID comboboxes
        If Not pFeatureClass.Fields.Field(k).Type = esriFieldType.esriFieldTypeString Then
          g_TSForm.ID_field.Items.Add(pFeatureClass.Fields.Field(k).Name)
        End If
      End If

      'autoselect input fields based on setup file processing (of sorts)
      If pFeatureClass.Fields.Field(k).Name = "HydroID" Then
        g_TSForm.ID_field.Text = "HydroID"
      End If

      'auto-assign field names to script parameters based on exact field names in the layer
      If UCase(pFeatureClass.Fields.Field(k).Name) = "WSDL" Then g_TSForm.WSDL_field.Text = (pFeatureClass.Fields.Field(k).Name)
      If UCase(pFeatureClass.Fields.Field(k).Name) = "NETWORK" Then g_TSForm.Network_field.Text = (pFeatureClass.Fields.Field(k).Name)
      If UCase(pFeatureClass.Fields.Field(k).Name) = "SITECODE" Then g_TSForm.SiteCode_field.Text = (pFeatureClass.Fields.Field(k).Name)
      If UCase(pFeatureClass.Fields.Field(k).Name) = "VARCODE" Then g_TSForm.Varcode_field.Text = (pFeatureClass.Fields.Field(k).Name)
      If UCase(pFeatureClass.Fields.Field(k).Name) = "STARTDATE" Then g_TSForm.StartDate_field.Text = (pFeatureClass.Fields.Field(k).Name)
      If UCase(pFeatureClass.Fields.Field(k).Name) = "ENDDATE" Then g_TSForm.EndDate_field.Text = (pFeatureClass.Fields.Field(k).Name)
      If UCase(pFeatureClass.Fields.Field(k).Name) = "AUTHCODE" Then g_TSForm.AuthCode_field.Text = (pFeatureClass.Fields.Field(k).Name)
      If UCase(pFeatureClass.Fields.Field(k).Name) = "HYDROID" Then g_TSForm.HydroID_field.Text = (pFeatureClass.Fields.Field(k).Name)
      If UCase(pFeatureClass.Fields.Field(k).Name) = "TSTYPEID" Then g_TSForm.TSTypeID_field.Text = (pFeatureClass.Fields.Field(k).Name)
      'also handle older attribute names
      If UCase(pFeatureClass.Fields.Field(k).Name) = "VARID" Then g_TSForm.TSTypeID_field.Text = (pFeatureClass.Fields.Field(k).Name)

    Next

    ' set ID_fields combobox to have a selection
    If g_TSForm.ID_field.Items.Count > 0 And g_TSForm.ID_field.Text <> "HydroID" Then
      g_TSForm.ID_field.Text = g_TSForm.ID_field.Items.Item(0)
    End If

    'Populate USGS combo boxes
    g_TSForm.USGS_ID_Field.Text = g_TSForm.USGS_ID_Field.Items.Item(0)
    For k = 0 To g_TSForm.USGS_ID_Field.Items.Count - 1

      'Fix for case of the hydrocode field not being correctly formed.   Most of the time it
      'is hydrocode because tables are being created with GET, but if someone is replacing these tables
      'with their own pre-existing table then the user probably has a "HydroCode" field thats uses different
      'case letters- this causes problems when querying the db table for the hydrocode field later in the GET process.
      If UCase(g_TSForm.USGS_ID_Field.Items.Item(k)) = "HYDROCODE" Then
        g_TSForm.USGS_ID_Field.Text = "HydroCode"
      End If
    Next

    'Populate USGS_GW combo boxes
    g_TSForm.USGS_GW_ID_Field.Text = g_TSForm.USGS_GW_ID_Field.Items.Item(0)
    For k = 0 To g_TSForm.USGS_GW_ID_Field.Items.Count - 1
      'Fix for case of the hydrocode field not being correctly formed.   Most of the time it
      'is hydrocode because tables are being created with GET, but if someone is replacing these tables
      'with their own pre-existing table then the user probably has a "HydroCode" field thats uses different
      'case letters- this causes problems when querying the db table for the hydrocode field later in the GET process.
      If UCase(g_TSForm.USGS_GW_ID_Field.Items.Item(k)) = "HYDROCODE" Then
        g_TSForm.USGS_GW_ID_Field.Text = "HydroCode"
      End If
    Next

  End Sub

  Public Sub Populate_Custom_SinglePoint_inputs()
    'SET EXAMPLE VALUES FOR CUSTOM SINGLE POINT ADVANCED INPUTS
    Dim i As Long
    Dim EarlyDate As Date
    Dim CurrentDate As Date
    ' Each array has 13 slots, indexes 0 to 12, one per AdvWSDL_box item in the order
    ' Populate_Layers adds them.
    Dim ExWSDL As String() : ExWSDL = New String(12) {}
    Dim ExFtnString As String() : ExFtnString = New String(12) {}
    Dim ExParam3 As String() : ExParam3 = New String(12) {}
    Dim ExParam4 As String() : ExParam4 = New String(12) {}

    ExWSDL(0) = "FLStoret:3521"
    ExWSDL(1) = "GWL:21335001"
    ExWSDL(2) = "YSI:YSI-Millpond"
    ExWSDL(3) = "ODM:ISUS-Millpond"
    ExWSDL(4) = "MICROWAVECITRA:UF-CSR-MW2"
    ExWSDL(5) = "ODM:H1"
    ExWSDL(6) = "NWIS:10263500"
    ExWSDL(7) = "NWIS:01578310 "
    ExWSDL(8) = "NWIS:10109000"
    ExWSDL(9) = "NWIS:374132113063601"
    ExWSDL(10) = "GEOM:POINT(-113 45)"
    ExWSDL(11) = "GEOM:BOX(-180 90,180 -90)"
    ExWSDL(12) = "GEOM:POINT(-113 45)"

    ExFtnString(0) = "FLStoret:Nitrite+Nitrate" 'demo watershed data
    ExFtnString(1) = "GWL:GWL" 'demo groundwater level service
    ExFtnString(2) = "YSI:Temp" 'demo YSI service
    ExFtnString(3) = "ODM:Temp" 'demo ODM service
    ExFtnString(4) = "MICROWAVECITRA:999002" 'demo RADCAMPulse data
    ExFtnString(5) = "ODM:DOConGrab" 'some Lake Harris data from ODM
    ExFtnString(6) = "NWIS:00060" 'demo USGS readings
    ExFtnString(7) = "NWIS:00530" 'demo USGS readings
    ExFtnString(8) = "NWIS:00065" 'demo USGS readings
    ExFtnString(9) = "NWIS:72019" 'demo USGS readings
    ExFtnString(10) = "DAYMET:4" 'forcing, Daymet, for Tenant Islands (precip)
    ExFtnString(11) = "MODIS:11/plotarea=landocean" 'forcing MODIS data 2002-2005
    ExFtnString(12) = "UNIDATA:1"


    ExParam3(0) = "2000-01-01"
    ExParam3(1) = "2000-01-01"
    ExParam3(2) = "2000-01-01"
    ExParam3(3) = "2000-01-01"
    ExParam3(4) = "2000-01-01"
    ExParam3(5) = "1900-08-01"
    ExParam3(6) = "2005-08-01"
    ExParam3(7) = "2001-01-01"
    EarlyDate = Date.Now.AddDays(-30)
    ' Dates are written as year-month-day with two-digit padding, so month 3 becomes "03" while
    ' day 14 stays "14". Entry 8 covers the 30 days up to today.
    ExParam3(8) = EarlyDate.Year & "-" & Right("0" & EarlyDate.Month, 2) & "-" & Right("0" & EarlyDate.Day, 2)
    ExParam3(9) = "1900-01-01"
    ExParam3(10) = "1980-01-01"
    ExParam3(11) = "2000-06-01" 'NO REAL END DATE - FILE WAS LAST RETRIEVED 6/1/2000 from NADP
    ' Entry 12 sends empty start and end dates.
    ExParam3(12) = ""

    CurrentDate = Date.Now
    ExParam4(0) = CurrentDate.Year & "-" & Right("0" & CurrentDate.Month, 2) & "-" & Right("0" & CurrentDate.Day, 2)
    ExParam4(1) = CurrentDate.Year & "-" & Right("0" & CurrentDate.Month, 2) & "-" & Right("0" & CurrentDate.Day, 2)
    ExParam4(2) = CurrentDate.Year & "-" & Right("0" & CurrentDate.Month, 2) & "-" & Right("0" & CurrentDate.Day, 2)
    ExParam4(3) = CurrentDate.Year & "-" & Right("0" & CurrentDate.Month, 2) & "-" & Right("0" & CurrentDate.Day, 2)
    ExParam4(4) = CurrentDate.Year & "-" & Right("0" & CurrentDate.Month, 2) & "-" & Right("0" & CurrentDate.Day, 2)
    ExParam4(5) = "2007-08-01"
    ExParam4(6) = "2006-08-01"
    ExParam4(7) = "2001-12-31"
    ExParam4(8) = CurrentDate.Year & "-" & Right("0" & CurrentDate.Month, 2) & "-" & Right("0" & CurrentDate.Day, 2)
    ExParam4(9) = "2006-01-01"
    ExParam4(10) = "1981-01-01"
    ExParam4(11) = "2001-06-01"
    ExParam4(12) = ""

    'Now loop through the current WSDL string in the AdvWSDL_box
    'exercise a case statement on the value of AdvWSDL_box.Text to set the
    'AdvParam1_box value: CUAHSI service WSDL
    'AdvParam2_box value: CUAHSI function name
    'AdvParam3_box value: CUAHSI function parameter #3 (Start Date)
    'AdvParam4_box value: CUAHSI function parameter #4 (End Date)
    'AdvParam5_box value: CUAHSI function parameter #5 (Authentication code)

    'Loop through boxes

    For i = 0 To g_TSForm.AdvWSDL_box.Items.Count - 1
      ' The comparison is on exact text, so AdvWSDL_box.Text must equal one of the items. After
      ' Exit For, i keeps the matching index and is used for all four arrays.
      If g_TSForm.AdvWSDL_box.Text = g_TSForm.AdvWSDL_box.Items(i).ToString Then Exit For
    Next
    g_TSForm.AdvParam1_box.Text = ExWSDL(i)
    g_TSForm.AdvParam2_box.Text = ExFtnString(i)
    g_TSForm.AdvParam3_box.Text = ExParam3(i)
    g_TSForm.AdvParam4_box.Text = ExParam4(i)
    g_TSForm.AdvParam5_box.Text = "" 'Currently, we don't use an authentication code

  End Sub

  Function DeleteAllRecords(ByVal GDBName As String, ByVal TableName As String) As Boolean

    'this function will delete all records in a table.  The table may or may not be a GDB.

    'create workspace factory object
    Dim Succeeded As Boolean = False
    ' The Access workspace factory opens personal geodatabase files, so GDBName must point to an
    ' .mdb file.
    Dim pWorkspaceFactory As IWorkspaceFactory = New AccessWorkspaceFactory
    Dim pFeatureWorkspace As IFeatureWorkspace
    pFeatureWorkspace = pWorkspaceFactory.OpenFromFile(GDBName, 0)

    'open the table
    Dim pTable As ITable : pTable = pFeatureWorkspace.OpenTable(TableName)
    'create a query filter
    Dim pQueryFilter As IQueryFilter : pQueryFilter = New QueryFilter
    pQueryFilter.WhereClause = "" 'leave this out so all features (records) are deleted
    pTable.DeleteSearchedRows(pQueryFilter)
    Succeeded = True
    'release the objects
    pWorkspaceFactory = Nothing
    pFeatureWorkspace = Nothing
    pTable = Nothing
    Return Succeeded

  End Function

  Public Sub File_dialog()

    'This is the form that will be called when the user clicks on the Browse button on the plugin.
    'If the user specifies a file, then it will be written to the exportpath textbox

    ' Displays an OpenFileDialog so the user can select a database file.
    g_TSForm.OpenFileDialog1.InitialDirectory = CurDir()
    g_TSForm.OpenFileDialog1.Filter = "mdb files (*.mdb)|*.mdb|All files (*.*)|*.*"
    ' FilterIndex is 1-based, so 1 shows the mdb filter first.
    g_TSForm.OpenFileDialog1.FilterIndex = 1
    ' RestoreDirectory puts the process current directory back after browsing. CurDir(), and so
    ' the next dialog's starting folder, therefore does not move to the chosen folder.
    g_TSForm.OpenFileDialog1.RestoreDirectory = True

    ' Show the Dialog.  
    ' If the user clicked OK in the dialog, write the chosen path to the textbox.
    If g_TSForm.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
      ' Cancelling the dialog leaves exportpath as it was, including the placeholder text.
      g_TSForm.exportpath.Text = g_TSForm.OpenFileDialog1.FileName
    End If
  End Sub

End Module
