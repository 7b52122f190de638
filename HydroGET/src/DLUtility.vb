' Adds an ArcMap command that downloads time series values from web services into the TimeSeries
' table of an Access database chosen on the shared g_TSForm dialog. OnClick checks the dialog
' inputs and calls GetData once for each checked data source. GetData walks the points of the
' chosen layer, using the selected features if any and otherwise all of them, builds a five-string
' request for each point and passes it to Download_and_Write_Values. That method finds the service
' name with GetServiceName, calls GetValuesObject and appends the rows, adding a TSType row when
' the type ID is new. m_app must be set by OnCreate before any of this runs, and the module-level
' station counters and m_Cancelled carry state between these calls. Option Strict Off allows the
' late-bound member access on the web service results and the implicit String-to-Long conversions.
Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.esriSystem
Imports System.IO
Imports System.Runtime.InteropServices
Imports HydroObjects
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Display

<ComClass("C73E004F-3A66-4289-BA2E-F626E73B0B0A", "ADE7629A-B42B-4462-918E-E4438943919B", "C8C96807-A01D-4EBC-8AD7-C63F7BCC4766")> _
Partial Public Class DLUtility
    Implements ESRI.ArcGIS.SystemUI.ICommand

#Region "UID"
    ''' <summary>
    ''' Registration hook run when the assembly is registered for COM, so that the command is listed
    ''' under the component category key created below.
    ''' </summary>
    <ComRegisterFunction(), ComVisibleAttribute(False)> _
Public Shared Sub RegisterFunction(ByVal sKey As String)
        '
        ' This code adds a subkey under the ESRI Category CLSID key.
        '
        Dim sCat As String
        ' The registry key passed in starts with "HKEY_CLASSES_ROOT\", which is exactly 18
        ' characters, so removing them leaves a path such as "CLSID\{...}" that can be opened
        ' under ClassesRoot.
        sCat = sKey.Remove(0, 18) + "\Implemented Categories"
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(sCat, True)
        ' If the class key cannot be opened, nothing is written and registration continues without
        ' the category.
        If Not (regKey Is Nothing) Then regKey.CreateSubKey("{B56A7C42-83D4-11D2-A2E9-080009B6F22B}")
    End Sub

    ''' <summary>
    ''' Unregistration counterpart, which derives the same key path and removes the category subkey
    ''' that RegisterFunction added.
    ''' </summary>
    <ComUnregisterFunction(), ComVisibleAttribute(False)> _
Public Shared Sub UnregisterFunction(ByVal sKey As String)
        '
        ' This code removes the subkey under the ESRI Category CLSID key.
        Dim sCat As String
        ' Same 18-character prefix strip as in RegisterFunction, so both hooks address the same
        ' key.
        sCat = sKey.Remove(0, 18) + "\Implemented Categories"
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(sCat, True)
        If Not (regKey Is Nothing) Then regKey.DeleteSubKey("{B56A7C42-83D4-11D2-A2E9-080009B6F22B}")
    End Sub
#End Region

    ''' <summary>
    ''' Set only when OnCreate receives an ArcMap application; GetData, Download_and_Write_Values
    ''' and Cleanup_and_Quit all use it without a null check.
    ''' </summary>
    Private m_app As ESRI.ArcGIS.Framework.IApplication
    ''' <summary>
    ''' Reset at the start of each OnClick and set by GetData when the cancel tracker fires; GetData
    ''' returns at once while it is True, so the remaining checked sources are skipped.
    ''' </summary>
    Private m_Cancelled As Boolean
    ''' <summary>
    ''' Five request strings for custom single-point mode, filled from the form's five parameter
    ''' boxes in order and passed to the web call unchanged.
    ''' </summary>
    Public AdvParam(4) As String

    ''' <summary>
    '''     Initializes the command and caches a reference to the ArcMap application
    ''' </summary>
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
        ' A missing hook, or one that is not an ArcMap application, leaves m_app as Nothing;
        ' TypeOf on Nothing is False, so the non-short-circuit Or is harmless.
        If (hook Is Nothing) Or (Not TypeOf hook Is ESRI.ArcGIS.ArcMapUI.IMxApplication) Then
            ' This runs either if the script is running outside of 
            ' the ArcMap ambient object model, or if a hook object 
            ' could not be found.
            Exit Sub
        End If
        ' Set a reference to the application object
        m_app = CType(hook, ESRI.ArcGIS.Framework.IApplication)
    End Sub

    '''     Implements the event fired when the specific item is clicked
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' Summary shown after all sources finish, with the elapsed time and, when some stations
        ' fail, the station counts.
        Dim str_ReportString As String
        Dim int_seconds_elapsed As Long
        Dim starttime As System.DateTime

        ' Every exception from input checking or downloading ends up in the Catch below, which
        ' shows the message and then falls through to Cleanup_and_Quit.
        Try
            '--------------------------Get and check all inputs from g_TSForm -------------------------------------

            If (g_TSForm Is Nothing) Then
                ' The dialog is created once and then reused, so its field values are kept between
                ' clicks except for those reset below.
                g_TSForm = New HydroGET()
            End If

            ' Fills the form's layer and field lists from the current map; the layer index chosen
            ' on the form later selects from LayerList, so both must be filled together here.
            Populate_Layers(m_app)

            ' Each click starts in replace mode with the default database path set to HydroGET.mdb
            ' in the current directory, whatever was used last time.
            g_TSForm.ReplaceOption.Checked = True
            g_TSForm.AppendOption.Checked = False
            g_TSForm.exportpath.Text = CurDir() + "\HydroGET.mdb"

            ' Leaving here, or at any of the Exit Sub checks below, returns straight out of the
            ' Try, so Cleanup_and_Quit at the end is not reached on these paths.
            If (g_TSForm.ShowDialog <> Windows.Forms.DialogResult.OK) Then Exit Sub


            With g_TSForm


                ' Shows the busy cursor; DoEvents lets the cursor change paint before the long web
                ' calls block the UI thread.
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                m_pMouseCursor = New MouseCursor
                m_pMouseCursor.SetCursor(2)
                System.Windows.Forms.Application.DoEvents()  '******* MUST include this command when setting equipment busy with the timer
                ' Start time used only for the elapsed seconds in the final report.
                starttime = Now()
                m_Cancelled = False
                Dim isvalid As Boolean = False
                ' An empty ID field means the form found no integer field on the layer, and
                ' GetData needs one for every row's FeatureID.
                If g_TSForm.ID_field.Text = "" Then
                    MsgBox(" Error: FeatureClass does not have an integer field that can serve as an identifier field.")
                    Exit Sub
                End If
                'Check for .mdb file selected
                Dim datapath As String = .exportpath.Text
                ' Takes the last three characters of the path; for "C:\data\HydroGET.mdb" (20
                ' characters) Mid starts at 18 and returns "mdb". A path shorter than three
                ' characters gives a start below 1, which raises, and the outer Catch reports it.
                Dim checkinput As String = Mid(datapath, Len(datapath) - 2, 3)
                ' ToUpper makes the extension test case-insensitive, so "X.MDB" also passes.
                isvalid = (checkinput.ToUpper = "MDB")


                If Not isvalid Then
                    MsgBox(" Error: .mdb file not selected.")
                    Exit Sub
                End If

                'Check for existence of specified database file
                isvalid = File.Exists(datapath)
                If Not isvalid Then
                    MsgBox(" Error: .mdb file does not exist.")
                    Exit Sub
                End If

                'Clear TimeSeries table.
                Dim datatable As String = "TimeSeries"

                ' In replace mode all existing TimeSeries rows are deleted before any download; in
                ' append mode new rows are added after the existing ones.
                If .ReplaceOption.Checked = True Then
                    isvalid = DeleteAllRecords(datapath, datatable)
                End If


                'MAP OVER INPUT FEATURECLASS
                Dim strDataSource As String
                ' These three values are set again before each GetData call, and the code becomes
                ' the TSTypeID written on that source's rows.
                Dim lngParameterCode As Long
                Dim strParameterName As String
                Dim strReturnValue As String

                ' Each checked option makes a full, separate pass over the layer, so checking
                ' three sources issues three web requests per point.
                If (.D_maxtemp.Checked = True) Then  'DAYMET
                    strDataSource = "DAYMET"
                    strParameterName = "max temperature (deg C)"
                    lngParameterCode = 1
                    ' For DAYMET the code also becomes the request's variable string, so code 1
                    ' here is sent as "DAYMET:1".
                    strReturnValue = GetData(lngParameterCode, strDataSource, strParameterName)
                End If

                If (.D_mintemp.Checked = True) Then  'DAYMET
                    strDataSource = "DAYMET"
                    lngParameterCode = 2
                    strParameterName = "min temperature (deg C)"
                    strReturnValue = GetData(lngParameterCode, strDataSource, strParameterName)
                End If

                If (.D_avgtemp.Checked = True) Then  'DAYMET
                    strDataSource = "DAYMET"
                    lngParameterCode = 3
                    strParameterName = "average temperature (deg C)"
                    strReturnValue = GetData(lngParameterCode, strDataSource, strParameterName)
                End If


                If (.D_precip.Checked = True) Then  'DAYMET
                    strDataSource = "DAYMET"
                    lngParameterCode = 4
                    strParameterName = "precipitation (cm)"
                    strReturnValue = GetData(lngParameterCode, strDataSource, strParameterName)
                End If

                If (.D_vapor.Checked = True) Then  'DAYMET
                    strDataSource = "DAYMET"
                    lngParameterCode = 5
                    strParameterName = "vapor pressure (Pa)"
                    strReturnValue = GetData(lngParameterCode, strDataSource, strParameterName)
                End If

                If (.D_solar.Checked = True) Then  'DAYMET
                    strDataSource = "DAYMET"
                    lngParameterCode = 6
                    strParameterName = "solar radiation (W/m-2)"
                    strReturnValue = GetData(lngParameterCode, strDataSource, strParameterName)
                End If

                If (.D_daylength.Checked = True) Then  'DAYMET
                    strDataSource = "DAYMET"
                    lngParameterCode = 7
                    strParameterName = "day length (s)"
                    strReturnValue = GetData(lngParameterCode, strDataSource, strParameterName)
                End If

                ' Code 8 matches the TSTypeID that Download_and_Write_Values forces on every
                ' UNIDATA row.
                If (.U_totprecip.Checked = True) Then  'UNIDATA
                    strDataSource = "UNIDATA"
                    lngParameterCode = 8
                    strParameterName = "precipitation (kg m-2 or mm)"
                    strReturnValue = GetData(lngParameterCode, strDataSource, strParameterName)
                End If

                ' Code 9 is stored as the TSTypeID of the daily streamflow rows; the request's
                ' variable code is fixed inside GetData.
                If (.USGS_DailyStreamFlow.Checked = True) Then  'USGS DV
                    strDataSource = "USGS"
                    lngParameterCode = 9
                    strParameterName = "daily streamflow (cfs)"
                    strReturnValue = GetData(lngParameterCode, strDataSource, strParameterName)
                End If

                ' Code 10 is stored as the TSTypeID of the groundwater rows.
                If (.USGS_GW_level.Checked = True) Then  'USGS GW
                    strDataSource = "USGS_GW"
                    lngParameterCode = 10
                    strParameterName = "groundwater level (ft below surface)"
                    strReturnValue = GetData(lngParameterCode, strDataSource, strParameterName)
                End If

                ' Custom single mode makes a single request from form values instead of walking
                ' the layer, and the form values are copied into the module-level fields that
                ' GetData reads.
                If (.Custom_SinglePoint.Checked = True) Then  'CUSTOM SINGLE
                    strDataSource = "OTHER WEBSERVICE SINGLE"
                    ' 999 is passed in, but GetData's single-point branch writes AdvTSTypeID
                    ' instead, so this code does not reach the table.
                    lngParameterCode = 999
                    strParameterName = "<user specified parameter>"
                    AdvWSDL = .AdvWSDL_box.Text
                    AdvParamCount = 0
                    Dim i As Long
                    ' Copies the five parameter boxes into AdvParam(0) to AdvParam(4) in order.
                    For i = 0 To 4
                        Select Case i
                            Case 0
                                AdvParam(i) = .AdvParam1_box.Text
                            Case 1
                                AdvParam(i) = .AdvParam2_box.Text
                            Case 2
                                AdvParam(i) = .AdvParam3_box.Text
                            Case 3
                                AdvParam(i) = .AdvParam4_box.Text
                            Case 4
                                AdvParam(i) = .AdvParam5_box.Text

                        End Select
                    Next
                    ' Trimmed text that GetData converts to Long implicitly; non-numeric text
                    ' raises there, and GetData's Catch shows the error.
                    AdvTSTypeID = Trim(.advTSTypeID.Text)
                    AdvHydroID = Trim(.AdvHydroID.Text)
                    strReturnValue = GetData(lngParameterCode, strDataSource, strParameterName)
                End If

                ' Multi-point mode takes the WSDL, site, variable, dates, auth code and IDs from
                ' each feature's fields; 9999 is replaced per feature by the TSTypeID field.
                If (.Custom_MultiPoint.Checked = True) Then  'CUSTOM MULTI
                    strDataSource = "OTHER WEBSERVICE MULTI"
                    lngParameterCode = 9999
                    strParameterName = "CUSTOM"
                    strReturnValue = GetData(lngParameterCode, strDataSource, strParameterName)
                End If

                ' Adds the hour, minute and second parts of the elapsed span; 1 h 2 min 5 s gives
                ' 3600 + 120 + 5 = 3725. Days and fractions of a second are dropped.
                int_seconds_elapsed = Now.Subtract(starttime).Hours * 3600 + Now.Subtract(starttime).Minutes * 60 + Now.Subtract(starttime).Seconds
                str_ReportString = "Finished with time series download." & vbCrLf & _
                    "Web access took " & Format(int_seconds_elapsed, "0.00") & " seconds.  "

                ' GetData resets these counters at the start of each layer pass, so when several
                ' layer-based sources are checked, the counts describe the last pass only.
                If Unavailable_Stations > 0 Then
                    str_ReportString += vbCrLf & vbCrLf & _
                        "Out of " & NumFeatures & " stations: " & vbCrLf & _
                        "Only " & NumFeatures - Unavailable_Stations & " station(s) had data available for the requested time interval."
                    str_ReportString &= vbCrLf & "See TimeSeries table for more information."
                End If
                ' Cleared after the report so the next click starts from zero.
                Unavailable_Stations = 0
                Zero_Records_Stations = 0
                Bad_Stations = 0
                ' After a cancel, GetData has already shown its own message, so the summary is not
                ' shown.
                If Not m_Cancelled Then MsgBox(str_ReportString)
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Reached after normal completion or a caught exception; it resets the form lists and
        ' removes the highlight marker.
        Cleanup_and_Quit()

    End Sub

    ''' <summary>
    ''' Runs one source's pass: builds the request strings for each point (or once in custom single
    ''' mode) and calls Download_and_Write_Values for each. Errors are shown in a message box, and
    ''' the highlight marker is removed at the end.
    ''' </summary>
    Private Function GetData(ByVal parametercode As Long, ByVal tssource As String, ByVal parametername As String) As String
        ' Stops every later source once any pass has been cancelled.
        If m_Cancelled Then Exit Function
        Dim pMxDoc As IMxDocument = m_app.Document

        Dim pFeatClass As IFeatureClass
        Dim pFeatLayer As IFeatureLayer
        Dim pMap As IMap = pMxDoc.FocusMap
        Dim pPoint As IPoint
        Dim pQueryFilter As IQueryFilter = New QueryFilter
        Dim WebService As WebServiceWrapper = New WebServiceWrapper

        Try
            With g_TSForm

                '*****************DECLARE VARIABLES TO USE THROUGHOUT GETDATA*****************
                Dim strWSDL As String
                Dim lngHydroID As Long
                Dim pWaterMLTable As ITable
                Dim pTrackCancel As ITrackCancel
                Dim strStartDate As String
                Dim strEndDate As String
                Dim pFCursor As IFeatureCursor
                Dim pFeature As IFeature
                Dim pFeatureSelection As IFeatureSelection
                Dim starttime As Date
                Dim strNetwork As String
                Dim strSiteCode As String
                Dim strVarCode As String
                Dim strAuthCode As String
                Dim strSiteStartDate As String
                Dim strSiteEndDate As String
                Dim lngSiteHydroID As Long
                Dim lngSiteTSTypeID As Long
                Dim lngTSTypeID As Long
                Dim strParameterList() As String

                '***************PACKAGE ALL PARAMETERS TO PASS TO DOWNLOAD_WRITE_VALUES
                pTrackCancel = New CancelTracker
                ' General date range, used by the DAYMET branch; the USGS branches read their own
                ' date boxes, and multi mode reads dates from feature fields.
                strStartDate = .Startdate_box.Text
                strEndDate = .Enddate_box.Text

                '********PARSE ACROSS THE INPUT DATA AND CALL DOWNLOAD_AND_WRITE_VALUES TO DO ITS JOB*********
                If tssource = "OTHER WEBSERVICE SINGLE" Then
                    'CUSTOM MODE--SINGLE POINT:
                    ReDim strParameterList(4)
                    strParameterList(0) = AdvParam(0)
                    strParameterList(1) = AdvParam(1)
                    strParameterList(2) = AdvParam(2)
                    strParameterList(3) = AdvParam(3)
                    strParameterList(4) = AdvParam(4)
                    strWSDL = AdvWSDL
                    ' Implicit String-to-Long conversions of the form text; a bad value raises and
                    ' is reported by this function's Catch.
                    lngHydroID = AdvHydroID
                    lngTSTypeID = AdvTSTypeID
                    ' Shows the busy cursor during the single web call, then restores cursor 1.
                    m_pMouseCursor.SetCursor(2)
                    Download_and_Write_Values(strWSDL, strParameterList, tssource, lngHydroID, lngTSTypeID)
                    m_pMouseCursor.SetCursor(1)

                Else
                    'NORMAL RUNNING MODE--parse across input FeatureClass

                    pFeatLayer = LayerList(.input_layer.SelectedIndex)
                    pFeatClass = pFeatLayer.FeatureClass
                    ' COM interface cast; the same layer object exposes its current selection
                    ' through IFeatureSelection.
                    pFeatureSelection = pFeatLayer


                    Dim lng_Field_Index_WSDL As Long
                    Dim lng_Field_Index_Network As Long
                    Dim lng_Field_Index_SiteCode As Long
                    Dim lng_Field_Index_VarCode As Long
                    Dim lng_Field_Index_StartDate As Long
                    Dim lng_Field_Index_EndDate As Long
                    Dim lng_Field_Index_AuthCode As Long
                    Dim lng_Field_Index_HydroID As Long
                    Dim lng_Field_Index_TSTypeID As Long
                    Dim lng_Field_Index_ID As Long
                    Dim counter2 As Long = 0

                    NumFeatures = 0
                    pFeature = Nothing
                    pFCursor = Nothing

                    ' With no selection, every feature is processed and counted; otherwise only
                    ' the selected set is searched, and its size becomes the total shown in the
                    ' status bar and the report.
                    If pFeatureSelection.SelectionSet.Count = 0 Then
                        pFCursor = pFeatClass.Search(Nothing, False)
                        'count all of the features, in case multiple features are selected by simply clicking "select features"
                        NumFeatures = pFeatClass.FeatureCount(Nothing)
                    Else
                        ' The selection set's Search returns the cursor through its last ByRef
                        ' argument rather than as a return value.
                        pFeatureSelection.SelectionSet.Search(Nothing, False, pFCursor)
                        NumFeatures = pFeatureSelection.SelectionSet.Count
                    End If


                    ' FindField returns -1 for a name that is not found; only multi mode checks
                    ' these indexes before use.
                    lng_Field_Index_WSDL = pFeatClass.Fields.FindField(.WSDL_field.Text)
                    lng_Field_Index_Network = pFeatClass.Fields.FindField(.Network_field.Text)
                    lng_Field_Index_SiteCode = pFeatClass.Fields.FindField(.SiteCode_field.Text)
                    lng_Field_Index_VarCode = pFeatClass.Fields.FindField(.Varcode_field.Text)
                    lng_Field_Index_StartDate = pFeatClass.Fields.FindField(.StartDate_field.Text)
                    lng_Field_Index_EndDate = pFeatClass.Fields.FindField(.EndDate_field.Text)
                    lng_Field_Index_AuthCode = pFeatClass.Fields.FindField(.AuthCode_field.Text)
                    lng_Field_Index_HydroID = pFeatClass.Fields.FindField(.HydroID_field.Text)
                    lng_Field_Index_TSTypeID = pFeatClass.Fields.FindField(.TSTypeID_field.Text)
                    lng_Field_Index_ID = pFeatClass.Fields.FindField(.ID_field.Text)

                    ' Multi mode needs all nine columns, so the pass ends at the first missing one
                    ' with a message naming it.
                    If tssource = "OTHER WEBSERVICE MULTI" Then

                        If lng_Field_Index_WSDL = -1 Then
                            MsgBox("Error: Column for WSDL is not defined.  Please try again.")
                            Exit Function
                        End If

                        If lng_Field_Index_Network = -1 Then
                            MsgBox("Error: Column for Network is not defined.  Please try again.")
                            Exit Function
                        End If

                        If lng_Field_Index_SiteCode = -1 Then
                            MsgBox("Error: Column for SiteCode is not defined.  Please try again.")
                            Exit Function
                        End If

                        If lng_Field_Index_VarCode = -1 Then
                            MsgBox("Error: Column for VariableCode is not defined.  Please try again.")
                            Exit Function
                        End If

                        If lng_Field_Index_StartDate = -1 Then
                            MsgBox("Error: Column for StartDate is not defined.  Please try again.")
                            Exit Function
                        End If

                        If lng_Field_Index_EndDate = -1 Then
                            MsgBox("Error: Column for EndDate is not defined.  Please try again.")
                            Exit Function
                        End If

                        If lng_Field_Index_AuthCode = -1 Then
                            MsgBox("Error: Column for AuthCode is not defined.  Please try again.")
                            Exit Function
                        End If

                        If lng_Field_Index_HydroID = -1 Then
                            MsgBox("Error: Column for HydroID is not defined.  Please try again.")
                            Exit Function
                        End If

                        If lng_Field_Index_TSTypeID = -1 Then
                            MsgBox("Error: Column for TSTypeID is not defined.  Please try again.")
                            Exit Function
                        End If
                    End If

                    'RETURN VALUES FOR USGS DV
                    Dim lng_usgs_dv_Field_Index_ID As Long = pFeatClass.Fields.FindField(.USGS_ID_Field.Text)
                    Dim str_usgs_dv_StartDate As String = .USGS_Startdate_Box.Text
                    Dim str_usgs_dv_Enddate As String = .USGS_Enddate_Box.Text

                    'RETURN VALUES FOR USGS GW
                    Dim lng_usgs_gw_Field_Index_ID As Long = pFeatClass.Fields.FindField(.USGS_GW_ID_Field.Text)
                    Dim str_usgs_gw_StartDate As String = .USGS_GW_Startdate_Box.Text
                    Dim str_usgs_gw_Enddate As String = .USGS_GW_Enddate_Box.Text

                    '---GET CURRENT TIME
                    starttime = Date.UtcNow
                    ' Counters are reset for this pass and then increased by
                    ' Download_and_Write_Values for each station that returns no values.
                    Unavailable_Stations = 0
                    Zero_Records_Stations = 0
                    Bad_Stations = 0

                    ' Each feature is read once; every path inside the loop, including the skip
                    ' paths, must advance the cursor before the next iteration.
                    pFeature = pFCursor.NextFeature
                    Do Until pFeature Is Nothing
                        '-------------Check for Cancel
                        If pTrackCancel.Continue = False Then
                            MsgBox("Operation cancelled by user.")
                            m_Cancelled = True
                            Cleanup_and_Quit()
                            Exit Function
                        End If
                        counter2 += 1
                        ' Assumes point geometry; the coordinates below come from this point in
                        ' the layer's own spatial reference.
                        pPoint = pFeature.Shape
                        ' Draws a marker at the current point; it is removed by name at the end of
                        ' GetData and in Cleanup_and_Quit.
                        HighlightShape(pMxDoc.ActiveView, pFeature.Shape)
                        ' Lets the map repaint the marker and the status bar, and lets a cancel
                        ' key press reach the tracker between web calls.
                        System.Windows.Forms.Application.DoEvents()
                        m_app.StatusBar.Message(0) = "Processing location " & counter2 & _
                                " of " & NumFeatures & " for " & parametername

                        ' FeatureID for the rows comes from the integer ID column chosen on the
                        ' form; multi mode replaces it with the feature's HydroID field below.
                        lngHydroID = pFeature.Value(lng_Field_Index_ID)
                        lngTSTypeID = parametercode

                        'start loop through stations
                        Dim downloadpoint As String 'for labeling in error messages
                        ' Request array in GetValuesObject order: site or location, variable,
                        ' start date, end date, and auth code.
                        Dim lonlat(4) As String
                        Dim lon, lat As Double
                        lon = pPoint.X
                        lat = pPoint.Y
                        ' Label of the form "lon, lat" for this point; the USGS branches replace
                        ' it with the site code.
                        downloadpoint = lon & ", " & lat
                        If tssource = "DAYMET" Then
                            'Return values from WebService object for DayMet:
                            If pFeature.Shape.SpatialReference.Name <> "GCS_North_American_1983" Then
                                MsgBox("HydroGET currently works with point layers in geographic coordinates (i.e. decimal degrees) only.  Please project the selected layer into GCS_North_American_1983 and then rerun HydroGET again.  Thank you")
                                Exit Function
                            End If

                            ReDim lonlat(4)
                            Try
                                ' Longitude comes first and then latitude, separated by a space.
                                ' For example, -97.5 and 30.25 give "GEOM:POINT(-97.5 30.25)". The
                                ' numbers are converted with the invariant culture.
                                lonlat(0) = "GEOM:POINT(" & lon.ToString(System.Globalization.CultureInfo.InvariantCulture) & " " & lat.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")"
                            Catch ex As Exception
                                ' The cursor must be advanced before Continue Do, or the loop
                                ' would read the same feature again without end.
                                MsgBox("Invalid latitude and longitude coordinates. (" & ex.Message & "). Click OK to move to next feature.")
                                pFeature = pFCursor.NextFeature
                                Continue Do
                            End Try

                            ' For example, parameter code 4 gives "DAYMET:4".
                            lonlat(1) = "DAYMET:" & parametercode
                            ' The date text is parsed with CDate in the current culture and
                            ' written as yyyy-MM-dd; in a US culture "3/7/2005" becomes
                            ' "2005-03-07", since Right("0" & 3, 2) is "03" and Right("0" & 12, 2)
                            ' is "12".
                            lonlat(2) = CDate(strStartDate).Year & "-" & Microsoft.VisualBasic.Right("0" & CDate(strStartDate).Month, 2) & "-" & Microsoft.VisualBasic.Right("0" & CDate(strStartDate).Day, 2)
                            lonlat(3) = CDate(strEndDate).Year & "-" & Microsoft.VisualBasic.Right("0" & CDate(strEndDate).Month, 2) & "-" & Microsoft.VisualBasic.Right("0" & CDate(strEndDate).Day, 2)
                            ' No auth code is sent for this source.
                            lonlat(4) = ""
                            strWSDL = "http://river.sdsc.edu/wateroneflow/DAYMET/Service.asmx?WSDL"

                        End If

                        ' UNIDATA uses the same coordinate check and point string as DAYMET, but
                        ' with a fixed variable string and empty dates.
                        If tssource = "UNIDATA" Then
                            'Return values from WebService object for UNIDATA:
                            If pFeature.Shape.SpatialReference.Name <> "GCS_North_American_1983" Then
                                MsgBox("HydroGET currently works with point layers in geographic coordinates (i.e. decimal degrees) only.  Please project the selected layer into GCS_North_American_1983 and then rerun HydroGET again.  Thank you")
                                Exit Function
                            End If

                            ReDim lonlat(4)
                            Try
                                lonlat(0) = "GEOM:POINT(" & lon.ToString(System.Globalization.CultureInfo.InvariantCulture) & " " & lat.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")"
                            Catch ex As Exception

                            End Try

                            lonlat(1) = "UNIDATA:1"
                            lonlat(2) = ""
                            lonlat(3) = ""
                            lonlat(4) = ""
                            strWSDL = "http://river.sdsc.edu/wateroneflow/NAM12k/Service.asmx?WSDL"
                        End If

                        ' Daily streamflow requests use the site code from the chosen USGS ID
                        ' column in place of coordinates.
                        If tssource = "USGS" Then
                            'USGS values for Daily Stream Flow
                            ReDim lonlat(4)

                            Try
                                ' A missing column (index -1) or a value that cannot become a
                                ' string raises here, and the feature is skipped after the cursor
                                ' has been advanced.
                                downloadpoint = pFeature.Value(lng_usgs_dv_Field_Index_ID)
                            Catch ex As Exception
                                MsgBox("Invalid USGS site code. (" & ex.Message & "). Click OK to move to next feature.")
                                pFeature = pFCursor.NextFeature
                                Continue Do
                            End Try

                            ' The site code gets a network prefix; a site value of 123 gives
                            ' "NWIS:123".
                            lonlat(0) = "NWIS:" & downloadpoint
                            lonlat(1) = "NWIS:00060"
                            ' Uses the USGS date boxes, formatted as yyyy-MM-dd in the same way as
                            ' the DAYMET dates.
                            lonlat(2) = CDate(str_usgs_dv_StartDate).Year & "-" & Right("0" & CDate(str_usgs_dv_StartDate).Month, 2) & "-" & Right("0" & CDate(str_usgs_dv_StartDate).Day, 2)
                            lonlat(3) = CDate(str_usgs_dv_Enddate).Year & "-" & Right("0" & CDate(str_usgs_dv_Enddate).Month, 2) & "-" & Right("0" & CDate(str_usgs_dv_Enddate).Day, 2)
                            lonlat(4) = ""
                            strWSDL = "http://river.sdsc.edu/wateroneflow/NWIS/DailyValues.asmx?WSDL"
                        End If

                        ' Groundwater works like the daily streamflow branch, but with its own ID
                        ' column, date boxes, variable code and service.
                        If tssource = "USGS_GW" Then
                            'USGS values for GroundWater Level
                            ReDim lonlat(4)

                            Try
                                downloadpoint = pFeature.Value(lng_usgs_gw_Field_Index_ID)
                            Catch ex As Exception
                                MsgBox("Invalid USGS groundwater site code. (" & ex.Message & "). Click OK to move to next feature.")
                                pFeature = pFCursor.NextFeature
                                Continue Do
                            End Try

                            lonlat(0) = "NWIS:" & downloadpoint
                            lonlat(1) = "NWIS:72019"
                            lonlat(2) = CDate(str_usgs_gw_StartDate).Year & "-" & Right("0" & CDate(str_usgs_gw_StartDate).Month, 2) & "-" & Right("0" & CDate(str_usgs_gw_StartDate).Day, 2)
                            lonlat(3) = CDate(str_usgs_gw_Enddate).Year & "-" & Right("0" & CDate(str_usgs_gw_Enddate).Month, 2) & "-" & Right("0" & CDate(str_usgs_gw_Enddate).Day, 2)
                            lonlat(4) = ""
                            strWSDL = "http://river.sdsc.edu/wateroneflow/NWIS/Groundwater.asmx?wsdl"
                        End If

                        If tssource = "OTHER WEBSERVICE MULTI" Then
                            ReDim lonlat(4)
                            Try
                                ' A null field value cannot be converted to String or Long, so any
                                ' null or invalid field skips the whole feature through the Catch
                                ' below.
                                strWSDL = pFeature.Value(lng_Field_Index_WSDL)
                                strNetwork = pFeature.Value(lng_Field_Index_Network)
                                strSiteCode = pFeature.Value(lng_Field_Index_SiteCode)
                                strVarCode = pFeature.Value(lng_Field_Index_VarCode)

                                strSiteStartDate = pFeature.Value(lng_Field_Index_StartDate)
                                strSiteEndDate = pFeature.Value(lng_Field_Index_EndDate)
                                strAuthCode = pFeature.Value(lng_Field_Index_AuthCode)
                                lngSiteHydroID = pFeature.Value(lng_Field_Index_HydroID)
                                lngSiteTSTypeID = pFeature.Value(lng_Field_Index_TSTypeID)

                            Catch ex As Exception
                                MsgBox("Invalid web service inputs. (" & ex.Message & "). Click OK to move to next feature.")
                                pFeature = pFCursor.NextFeature
                                Continue Do
                            End Try

                            ' Site string in the form network:site; network "NWIS" with site "123"
                            ' gives "NWIS:123".
                            lonlat(0) = strNetwork & ":" & strSiteCode
                            ' For DAYMET or UNIDATA networks, compared without regard to case, the
                            ' site code field is sent as it is, without the network prefix.
                            If UCase(strNetwork) = "DAYMET" Or UCase(strNetwork) = "UNIDATA" Then
                                lonlat(0) = strSiteCode
                            End If

                            lonlat(1) = strNetwork & ":" & strVarCode
                            ' Per-feature dates, so each site can have its own range.
                            lonlat(2) = CDate(strSiteStartDate).Year & "-" & Microsoft.VisualBasic.Right("0" & CDate(strSiteStartDate).Month, 2) & "-" & Microsoft.VisualBasic.Right("0" & CDate(strSiteStartDate).Day, 2)
                            lonlat(3) = CDate(strSiteEndDate).Year & "-" & Microsoft.VisualBasic.Right("0" & CDate(strSiteEndDate).Month, 2) & "-" & Microsoft.VisualBasic.Right("0" & CDate(strSiteEndDate).Day, 2)
                            ' The auth code from the feature fills the fifth element.
                            lonlat(4) = strAuthCode
                            ' Multi mode writes the IDs taken from the feature instead of the ID
                            ' column and the source code.
                            lngHydroID = lngSiteHydroID
                            lngTSTypeID = lngSiteTSTypeID

                        End If

                        '***********DOWNLOAD DESIRED RECORDS***********
                        Download_and_Write_Values(strWSDL, lonlat, tssource, lngHydroID, lngTSTypeID)

                        ' Advances the cursor on the normal path, in the same way as the skip
                        ' paths above.
                        pFeature = pFCursor.NextFeature
                    Loop

                    '---NULL OBJECTS-- begin
                    pFeature = Nothing
                    pFCursor = Nothing
                    pWaterMLTable = Nothing
                    '---NULL OBJECTS-- end
                End If

            End With
        Catch ex As Exception
            ' Any error not caught earlier ends this source's pass; OnClick then goes on to the
            ' next checked source.
            MsgBox(ex.Message)
        End Try
        ' Removes the highlight marker by its fixed element name, on both normal and error exits
        ' from the Try.
        DeleteElementWithName("Marlow's Very Special Point Shape", pMxDoc.ActiveView)
    End Function

    ''' <summary>
    ''' Sends one GetValuesObject request and records the result in the form's database: a
    ''' placeholder row with only FeatureID and TSTypeID when nothing comes back, otherwise one row
    ''' per returned value plus a TSType row for a new type ID.
    ''' </summary>
    Private Sub Download_and_Write_Values(ByVal WSDL As String, ByVal params() As String, ByVal TSSource As String, ByVal HydroID As Long, ByVal TSTypeID As Long)
        Dim WebService As WebServiceWrapper = New WebServiceWrapper
        Dim pWaterMLCursor As ICursor
        Dim pWaterMLWorkspace As IFeatureWorkspace
        Dim pWaterMLRow As IRow
        Dim pWaterMLBuffer As IRowBuffer
        Dim pWaterMLTable As ITable
        Dim pTSTypeCursor As ICursor
        Dim pTSTypeRow As IRow
        Dim pTSTypeBuffer As IRowBuffer
        Dim pTSTypeTable As ITable
        ' Set only when the call returns an object; otherwise it may hold one of the error texts
        ' built in the Catch.
        Dim WebServiceVersionMessage As String = ""
        Dim outserviceName As String
        Dim TempTable As String
        Dim TempSet As String
        Dim wsf2 As IWorkspaceFactory
        Dim values As Object
        Dim i As Long
        Dim pos As Long
        Dim value As Object
        Dim tstypeIndex As Long
        Dim variableIndex As Long
        Dim unitIndex As Long
        Dim ex As System.Exception

        Dim query As ESRI.ArcGIS.Geodatabase.IQueryFilter
        Dim exc2 As System.Exception

        '---first send the request... so we can check the return values for their service and get their service name
        '---Send the request
        Try
            WebService.ClearAssemblyCaches(WSDL)
            ' Downloads the WSDL text to read the service name, so the WSDL is fetched on every
            ' call, in addition to the request itself.
            outserviceName = GetServiceName(WSDL)

            ' The five strings in params are passed as the method's arguments; the result is
            ' late-bound and read through its member names below.
            values = WebService.InvokeCall(WSDL, outserviceName, "GetValuesObject", params, True)
            If (Not values Is Nothing) Then
                WebServiceVersionMessage = "No_Problem"
            End If
            ' A null response raises here; in both cases the Catch sets value to Nothing, which
            ' selects the placeholder-row path below.
            value = values.timeSeries.values.Value
        Catch ex
            ' Errors are sorted by searching the exception text; each matching pattern shows its
            ' own message, and other errors pass with no message, leaving only the placeholder
            ' row.
            pos = 0
            pos = InStr(ex.ToString, "(502) Bad Gateway")
            If pos > 0 Then
                ' outserviceName may still be unset if GetServiceName itself failed, in which case
                ' the message names no service.
                WebServiceVersionMessage = "The data source for " & outserviceName & " is offline.  Click OK to skip to next station."
                MsgBox(WebServiceVersionMessage)
            End If
            pos = 0
            pos = InStr(ex.ToString, "remote name could not be resolved")
            If pos > 0 Then
                WebServiceVersionMessage = "The wsdl, " & WSDL & ", does not link to an existing server.  Click OK to skip to next station."
                MsgBox(WebServiceVersionMessage)
            End If
            pos = 0
            pos = InStr(ex.ToString, "(404) Not Found")
            If pos > 0 Then
                WebServiceVersionMessage = "The wsdl, " & WSDL & ", does not link to an existing website.  Click OK to skip to next station."
                MsgBox(WebServiceVersionMessage)
            End If
            pos = 0
            pos = InStr(ex.ToString, "Error connecting")
            If pos > 0 Then
                WebServiceVersionMessage = ex.Message
                MsgBox(WebServiceVersionMessage & ".  SiteCode = " & params(0) & ". VariableCode = " & params(1))
            End If
            value = Nothing
        End Try

        '---second: download data from web service
        '---then: create/open TSType
        '---finally: create/open TimeSeries table to write values/return TSTypeID/VariableNameWriteTable 

        Dim strTimeSeriesWriteTable As String = g_TSForm.exportpath.Text
        ' The database path is read from the form on each call, which is the same .mdb that
        ' OnClick checked.
        TempTable = strTimeSeriesWriteTable

        TempSet = "TimeSeries"

        ' Opens the Access personal geodatabase again on each call, once per station.
        wsf2 = New AccessWorkspaceFactoryClass

        pWaterMLWorkspace = wsf2.OpenFromFile(TempTable, 0)
        pWaterMLTable = pWaterMLWorkspace.OpenTable("TimeSeries")
        ' Reads the first row, then releases the update cursor at once; the writes below go
        ' through separate insert cursors.
        pWaterMLCursor = pWaterMLTable.Update(Nothing, False)
        pWaterMLRow = pWaterMLCursor.NextRow
        If Marshal.IsComObject(pWaterMLCursor) Then Marshal.ReleaseComObject(pWaterMLCursor)
        ' A single buffer is reused for every inserted row, and each loop pass overwrites the
        ' fields it sets.
        pWaterMLBuffer = pWaterMLTable.CreateRowBuffer
        'pWaterMLRowbuffer is where the value of each cell is stored...
        'first, find the index of each column so we can called it in each pWaterMLRowbuffer
        Dim OBJECTID_index, FeatureID_index, TSTypeID_index, TSDateTime_index, TSValue_index, OffSetValue_index, OffsetUnits_index, OffsetDesc_index, CensorCode_index, TZoffset_index As Long
        OBJECTID_index = pWaterMLTable.Fields.FindField("OBJECTID")
        FeatureID_index = pWaterMLTable.Fields.FindField("FeatureID")
        TSTypeID_index = pWaterMLTable.Fields.FindField("TSTypeID")
        ' Falls back to the column name "VarID" when the table has no TSTypeID column.
        If TSTypeID_index = -1 Then TSTypeID_index = pWaterMLTable.Fields.FindField("VarID")
        TSDateTime_index = pWaterMLTable.Fields.FindField("TSDateTime")
        TSValue_index = pWaterMLTable.Fields.FindField("TSValue")
        OffSetValue_index = pWaterMLTable.Fields.FindField("OffsetValue")
        OffsetUnits_index = pWaterMLTable.Fields.FindField("OffsetUnits")
        OffsetDesc_index = pWaterMLTable.Fields.FindField("OffsetDesc")
        CensorCode_index = pWaterMLTable.Fields.FindField("CensorCode")
        TZoffset_index = pWaterMLTable.Fields.FindField("UTCOffset")

        'USE UPDATE CURSOR ON TSTYPE TABLE TO ADD NEW ROW TO INDICATE PARAMETER
        Try
            ' Tries the table name TSType first, then Variables. If both fail, a message is shown
            ' and pTSTypeTable stays Nothing, so the Update call below raises and the error
            ' reaches GetData's Catch.
            pTSTypeTable = pWaterMLWorkspace.OpenTable("TSType")
        Catch e2 As Exception
            'Try the old table name "Variables"
            Try
                pTSTypeTable = pWaterMLWorkspace.OpenTable("Variables")
            Catch ex5 As Exception
                Dim ErrMsg1 As String
                ErrMsg1 = "Cannot find either' the 'TSType' or the 'Variables' tables for writing variable information"
                MsgBox(ErrMsg1 & vbCrLf & ex5.Message)
            End Try
        End Try
        ' Same pattern as for TimeSeries: the update cursor is opened, read once and released.
        pTSTypeCursor = pTSTypeTable.Update(Nothing, False)
        pTSTypeRow = pTSTypeCursor.NextRow
        If Marshal.IsComObject(pTSTypeCursor) Then Marshal.ReleaseComObject(pTSTypeCursor)
        pTSTypeBuffer = pTSTypeTable.CreateRowBuffer
        tstypeIndex = pTSTypeTable.Fields.FindField("TSTypeID")
        ' Same VarID fallback as on the TimeSeries table.
        If tstypeIndex = -1 Then tstypeIndex = pTSTypeTable.Fields.FindField("VarID")
        variableIndex = pTSTypeTable.Fields.FindField("Variable")
        unitIndex = pTSTypeTable.Fields.FindField("Units")

        ' No values came back, so the station is counted as unavailable, split into "returned an
        ' object with no values" and "returned nothing".
        If value Is Nothing Then

            Unavailable_Stations += 1
            If Not (values Is Nothing) Then Zero_Records_Stations += 1 Else Bad_Stations += 1

            System.Windows.Forms.Application.DoEvents() '******* MUST include this command when setting equipment busy with the timer

            m_app.StatusBar.Message(0) = "Could not load time series for station.  Skipping to next station."

            'insert a blank record in the TimeSeries table
            pWaterMLCursor = pWaterMLTable.Insert(True)
            'Next, populate or fill in all the cells... for every row of data we have...
            For i = 0 To pWaterMLBuffer.Fields.FieldCount - 1
                ' OBJECTID is skipped because the geodatabase assigns it; every other column is
                ' set to null so that only the two IDs below mark the station.
                If UCase(pWaterMLBuffer.Fields.Field(i).Name) = "OBJECTID" Then
                    'skip the OBJECTID column
                Else
                    'set all non-OBJECTID values in the row to NULL
                    pWaterMLBuffer.Value(i) = System.DBNull.Value
                End If
            Next
            'add featureID and TSTypeID
            pWaterMLBuffer.Value(FeatureID_index) = HydroID
            ' UNIDATA rows always get TSTypeID 8, the same value that OnClick passes for that
            ' source.
            If TSSource = "UNIDATA" Then  'KLUDGE FOR ASSIGNING TSTYPEID FOR UNIDATA TS RECORDS DEPENDING ON VARIABLE CODE BEING SELECTED AT PARSE TIME
                pWaterMLBuffer.Value(TSTypeID_index) = 8
            Else
                pWaterMLBuffer.Value(TSTypeID_index) = TSTypeID
            End If


            'NOW, commit the value after filling the row
            '***** insert row into water ML  *****
            pWaterMLCursor.InsertRow(pWaterMLBuffer)


        Else

            '***** Start Variable Table *****
            pTSTypeCursor = pTSTypeTable.Insert(True)

            'check if already exists
            Try
                ' Builds a filter such as "TSTypeID =4" to test whether the type is already
                ' listed.
                query = New QueryFilter
                query.WhereClause = pTSTypeTable.Fields.Field(tstypeIndex).Name & " =" & TSTypeID

                ' Only a new type ID adds a TSType row; the variable name is cut to its first 30
                ' characters, so a 45-character name keeps 30.
                If pTSTypeTable.RowCount(query) = 0 Then
                    pTSTypeBuffer.Value(tstypeIndex) = TSTypeID
                    pTSTypeBuffer.Value(variableIndex) = Mid(values.timeSeries.variable.variablename.ToString, 1, 30)
                    pTSTypeBuffer.Value(unitIndex) = values.timeSeries.variable.units.value.ToString
                    pTSTypeCursor.InsertRow(pTSTypeBuffer)
                    ' Flushes the new TSType row at once rather than waiting for the end of the
                    ' method.
                    pTSTypeCursor.Flush()
                End If
            Catch exc2
            End Try

            '***** End Variable Table *****
            '***** Start WaterML Table*****
            pWaterMLCursor = pWaterMLTable.Insert(True)
            'Next, populate or fill in all the cells... for every row of data we have...
            For i = 0 To UBound(value, 1)
                ' Both branches write HydroID; only non-multi UNIDATA rows have their TSTypeID
                ' forced to 8.
                If TSSource = "OTHER WEBSERVICE MULTI" Then
                    pWaterMLBuffer.Value(FeatureID_index) = HydroID
                    pWaterMLBuffer.Value(TSTypeID_index) = TSTypeID
                Else  ' KLUDGE; ELIMINATE BY CHECKING VariableCode or NETWORK:VariableCode AGAINST STREAMLINED VariableLookup
                    pWaterMLBuffer.Value(FeatureID_index) = HydroID
                    If TSSource = "UNIDATA" Then  'KLUDGE FOR ASSIGNING TSTYPEID FOR UNIDATA TS RECORDS DEPENDING ON VARIABLE CODE BEING SELECTED AT PARSE TIME
                        pWaterMLBuffer.Value(TSTypeID_index) = 8
                    Else
                        pWaterMLBuffer.Value(TSTypeID_index) = TSTypeID
                    End If
                End If

                ' The optional columns are written only when FindField gave a positive index, so a
                ' missing column (-1) is skipped; a value that cannot be converted is stored as
                ' null.
                If OffSetValue_index > 0 Then
                    Try
                        pWaterMLBuffer.Value(OffSetValue_index) = CDbl(value(i).offsetValue)
                    Catch
                        pWaterMLBuffer.Value(OffSetValue_index) = System.DBNull.Value
                    End Try
                End If
                If OffsetUnits_index > 0 Then
                    Try
                        pWaterMLBuffer.Value(OffsetUnits_index) = CStr(value(i).offsetUnitsAbbreviation)
                    Catch
                        pWaterMLBuffer.Value(OffsetUnits_index) = System.DBNull.Value
                    End Try
                End If
                If OffsetDesc_index > 0 Then
                    Try
                        pWaterMLBuffer.Value(OffsetDesc_index) = CStr(value(i).offsetDescription)
                    Catch
                        pWaterMLBuffer.Value(OffsetDesc_index) = System.DBNull.Value
                    End Try
                End If
                If CensorCode_index > 0 Then
                    Try
                        pWaterMLBuffer.Value(CensorCode_index) = value(i).censorcode.ToString
                    Catch
                        pWaterMLBuffer.Value(CensorCode_index) = System.DBNull.Value
                    End Try
                End If
                'the start and end TZOffset getting from the ws may be different... use the start one as the datarecord offset - truly corrected to utc in raw ws data
                If TZoffset_index > 0 Then
                    Try
                        ' The source's default time zone offset is used for every row; the empty
                        ' Catch leaves whatever the buffer already holds in that field.
                        pWaterMLBuffer.Value(TZoffset_index) = values.TimeSeries.SourceInfo.TimeZoneInfo.DefaultTimeZone.ZoneOffset.ToString
                    Catch
                    End Try

                End If
                ' Date and value conversions are not caught here; a bad element raises out of this
                ' method to GetData's Catch, which ends that source's pass.
                pWaterMLBuffer.Value(TSDateTime_index) = CDate(value(i).DateTime)
                pWaterMLBuffer.Value(TSValue_index) = CDbl(value(i).Value)


                '***** insert row into water ML  *****
                pWaterMLCursor.InsertRow(pWaterMLBuffer)
            Next

            '***** End WaterML table *****
        End If
        ' Commits the buffered rows of whichever branch ran, either the placeholder row or all
        ' value rows.
        pWaterMLCursor.Flush()

        'RELEASE CURSOR
        wsf2 = Nothing
        pWaterMLWorkspace = Nothing
        pWaterMLRow = Nothing
        pWaterMLCursor = Nothing
        pWaterMLTable = Nothing
    End Sub

    ''' <summary>
    ''' Resets the dialog and the map after a run or a cancel; it is called from OnClick and from
    ''' GetData's cancel path, so it may run twice.
    ''' </summary>
    Public Sub Cleanup_and_Quit()
        Dim pMxDoc As IMxDocument = m_app.Document
        Dim pAV As IActiveView
        pAV = pMxDoc.ActiveView
        ' Resets the dialog result so that the OK from the last ShowDialog is not left on the
        ' shared form.
        g_TSForm.DialogResult = Windows.Forms.DialogResult.Cancel
        ' The lists are cleared so that Populate_Layers on the next click fills them without
        ' duplicate entries.
        g_TSForm.ID_field.Items.Clear()
        g_TSForm.input_layer.Items.Clear()
        ' The active view is cast to its graphics container so the highlight marker can be removed
        ' by name.
        Dim pGC As IGraphicsContainer = pAV
        DeleteElementWithName("Marlow's Very Special Point Shape", pGC)

        ' Redraws the map so the removed marker disappears.
        pAV.Refresh()
        m_pMouseCursor = Nothing
    End Sub

    ''' <summary>
    '''     Implements the Name property of the command
    ''' </summary>
    Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get
            Return "HydroGET_DLUtility"
        End Get
    End Property

    ''' <summary>
    '''     Implements the Caption property of the command
    ''' </summary>
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "HydroGET"
        End Get
    End Property

    ''' <summary>
    '''     Implements the Tooltip property of the command
    ''' </summary>
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return "Download time series data to TimeSeries table"
        End Get
    End Property

    ''' <summary>
    '''     Implements the Message property of the command
    ''' </summary>
    Public ReadOnly Property Message() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Message
        Get
            Return "Downloads time series data and writes the result to ArcHydro TimeSeries table"
        End Get
    End Property

    ''' <summary>
    '''     Implements the HelpFile property of the command
    ''' </summary>
    Public ReadOnly Property HelpFile() As String Implements ESRI.ArcGIS.SystemUI.ICommand.HelpFile
        Get
            Dim strPath As String
            Return strPath
        End Get
    End Property

    ''' <summary>
    '''     Implements the HelpContextID property of the command
    ''' </summary>
    Public ReadOnly Property HelpContextID() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.HelpContextID
        Get
            Return 0
        End Get
    End Property

    ''' <summary>
    '''     Implements the Bitmap property of the command
    ''' </summary>
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            Dim intIcon As Integer

            Return intIcon
        End Get
    End Property

    ''' <summary>
    '''     Implements the Checked property of the command
    ''' </summary>
    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    '''     Implements the Enabled property of the command
    ''' </summary>
    Public ReadOnly Property Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    '''     Implements the Category property of the command 
    ''' </summary>
    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            ' Category under which ArcMap groups the command in its Customize dialog.
            Return "HydroGET"
        End Get
    End Property

    ''' <summary>
    ''' Reads the service name from the WSDL text: it finds the first "service name="
    ''' (case-sensitive) and returns what lies between the quotes, or an empty string if there is no
    ''' match.
    ''' </summary>
    Public Function GetServiceName(ByVal wsdlUrl As String) As String
        GetServiceName = ""
        Dim WebService As WebServiceWrapper = New WebServiceWrapper
        Dim sws As String = WebService.DownloadWebASCII(wsdlUrl)

        Dim startelement As Long
        ' InStr is 1-based; the 13-character "service name=" is followed by the opening quote, so
        ' the name starts at startelement + 14.
        startelement = InStr(sws, "service name=")
        If startelement > 0 Then
            Dim charstart As Long 'location in string of start of definitions
            charstart = InStr(startelement, sws, ">", CompareMethod.Text)
            ' The length excludes the closing quote before the ">". For `<wsdl:service
            ' name="WOF">`, startelement is 7 and charstart is 25, so Mid starts at 21 for 25 - 7
            ' - 15 = 3 characters and returns "WOF". This only works when the quote is directly
            ' followed by ">".
            GetServiceName = Mid(sws, (startelement + 14), (charstart - startelement - 15))
        End If
    End Function
End Class
