Imports ESRI.ArcGIS.Carto

''' <summary>
''' Each test builds its own Session, so the geodatabase copy and the focus map start fresh, and
''' every callback must press a button that closes the dialog, or OnClick never returns and Click
''' times out.
''' </summary>
Public Class DialogTests
    <Fact>
    Public Sub DialogListsThePointLayersAndFillsTheFieldBoxes()
        Dim session As New Session
        session.AddLayer("Watershed")
        ' The point layer sits inside a group layer while a polygon layer sits at top level, so
        ' the later assertion that only SamplePoints is listed expects the dialog to look into
        ' group layers and to leave out layers that are not points.
        Dim group As New GroupLayer With {.Name = "Gauges"}
        group.Add(session.Layer("SamplePoints"))
        CType(session.ArcMap.Document, ESRI.ArcGIS.ArcMapUI.IMxDocument).FocusMap.AddLayer(group)
        ' Filled inside the callback, which runs on the UI thread, and read here only after Click
        ' has returned.
        Dim layers, ids As String()
        session.Click(Sub(s)
                          layers = s.Control(Of ComboBox)("input_layer").Items.Cast(Of String).ToArray()
                          ids = s.Control(Of ComboBox)("ID_field").Items.Cast(Of String).ToArray()
                          ' These asserts fix the field each box must show by default for the
                          ' SamplePoints table, and Replace as the default write option.
                          Assert.Equal("HydroID", s.Control(Of ComboBox)("ID_field").Text)
                          Assert.Equal("HydroCode", s.Control(Of ComboBox)("USGS_ID_Field").Text)
                          Assert.Equal("WSDL", s.Control(Of ComboBox)("WSDL_field").Text)
                          Assert.Equal("SiteCode", s.Control(Of ComboBox)("SiteCode_field").Text)
                          Assert.Equal("TSTypeID", s.Control(Of ComboBox)("TSTypeID_field").Text)
                          Assert.True(s.Control(Of RadioButton)("ReplaceOption").Checked)
                          s.Press("cancel_button")
                      End Sub)
        Assert.Equal({"SamplePoints"}, layers)
        ' The ID box is expected to offer these three fields in this order; TextPoints, with only
        ' a Shape and a text column, instead gives the no-integer-field error in the theory below.
        Assert.Equal({"OBJECTID", "HydroID", "TSTypeID"}, ids)
        ' DefaultPath holds what the export box showed before Tick replaced it, so the dialog's
        ' own default is HydroGET.mdb in the current directory.
        Assert.Equal(CurDir() & "\HydroGET.mdb", session.DefaultPath)
        ' A second command on the same map must still list one layer, so building the list twice
        ' does not add duplicates.
        session.Click(Sub(s)
                          layers = s.Control(Of ComboBox)("input_layer").Items.Cast(Of String).ToArray()
                          s.Press("cancel_button")
                      End Sub)
        Assert.Equal({"SamplePoints"}, layers)
    End Sub

    <Fact>
    Public Sub MapWithoutPointLayerGivesItsMessage()
        Dim session As New Session
        session.AddLayer("Watershed")
        session.Click(Sub(s) s.Press("cancel_button"))
        ' With only a polygon layer the command shows just this box, which Tick records and
        ' closes; Messages must hold exactly one text.
        Assert.Equal({"Point feature class is required for this command.  No point feature classes found in the current map."}, session.Messages)
    End Sub

    ''' <summary>
    ''' Each case fails one check made when OK is pressed: a layer with no integer identifier field,
    ''' an export path not ending in .mdb, and an .mdb path in a folder that does not exist.
    ''' </summary>
    <Theory>
    <InlineData("TextPoints", "", " Error: FeatureClass does not have an integer field that can serve as an identifier field.")>
    <InlineData("SamplePoints", "/tmp/HydroGET.txt", " Error: .mdb file not selected.")>
    <InlineData("SamplePoints", "/tmp/missing/HydroGET.mdb", " Error: .mdb file does not exist.")>
    Public Sub OkChecksGiveTheirMessageAndWriteNothing(ByVal layer As String, ByVal path As String, ByVal message As String)
        Dim session As New Session
        session.Edit(Sub(data)
                         ' This row must still be the only TimeSeries row afterwards, which shows
                         ' that a failed check writes nothing.
                         data.Tables("TimeSeries").Rows.Add(1, 101, 1, #1/1/2000#, 5.0)
                         Dim points As DataTable = data.Tables.Add("TextPoints")
                         points.Columns.Add("Shape")
                         points.Columns.Add("Name")
                     End Sub)
        session.AddLayer(layer)
        session.Click(Sub(s)
                          s.Check("D_maxtemp")
                          ' An empty path keeps the session database that Tick already typed into
                          ' the box.
                          If path <> "" Then s.Control(Of TextBox)("exportpath").Text = path
                          s.Press("OK_Button1")
                      End Sub)
        Assert.Equal({message}, session.Messages)
        Assert.Single(session.Rows("TimeSeries"))
        Dim layers As Integer
        ' A fresh click after the failure still lists exactly one layer.
        session.Click(Sub(s)
                          layers = s.Control(Of ComboBox)("input_layer").Items.Count
                          s.Press("cancel_button")
                      End Sub)
        Assert.Equal(1, layers)
    End Sub

    <Fact>
    Public Sub TabsAndCheckBoxesEnableTheirBoxes()
        Dim session As New Session
        session.AddLayer("SamplePoints")
        session.Click(Sub(s)
                          Dim service As ComboBox = s.Control(Of ComboBox)("AdvWSDL_box")
                          ' Index 3 hides the layer box and index 0 shows it again, so the box is
                          ' expected on the first tab only.
                          s.Control(Of TabControl)("TabControl1").SelectedIndex = 3
                          Assert.False(s.Control(Of ComboBox)("input_layer").Visible)
                          s.Control(Of TabControl)("TabControl1").SelectedIndex = 0
                          Assert.True(s.Control(Of ComboBox)("input_layer").Visible)
                          ' Checking the custom single-point source enables the service box;
                          ' picking entry 6 must fill the first three parameter boxes from that
                          ' entry.
                          s.Check("Custom_SinglePoint")
                          Assert.True(service.Enabled)
                          service.SelectedIndex = 6
                          Assert.Equal("NWIS:10263500", s.Control(Of TextBox)("AdvParam1_box").Text)
                          Assert.Equal("NWIS:00060", s.Control(Of TextBox)("AdvParam2_box").Text)
                          Assert.Equal("2005-08-01", s.Control(Of TextBox)("AdvParam3_box").Text)
                          ' Checking the groundwater source unchecks streamflow, so the two are
                          ' expected to exclude each other.
                          s.Check("USGS_DailyStreamFlow")
                          s.Check("USGS_GW_level")
                          Assert.False(s.Control(Of CheckBox)("USGS_DailyStreamFlow").Checked)
                          s.Check("Custom_MultiPoint")
                          Assert.True(s.Control(Of ComboBox)("Network_field").Enabled)
                          ' Network_field follows Custom_MultiPoint both ways, enabled when
                          ' checked and disabled when cleared.
                          s.Control(Of CheckBox)("Custom_MultiPoint").Checked = False
                          Assert.False(s.Control(Of ComboBox)("Network_field").Enabled)
                          s.Press("cancel_button")
                      End Sub)
    End Sub
End Class
