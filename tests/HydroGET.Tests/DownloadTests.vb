Imports System.IO
Imports ESRI.ArcGIS.Carto

''' <summary>
''' The fixture serves the web answers for the whole class, and each test runs one source through
''' the dialog and reads back what was written to its own geodatabase copy.
''' </summary>
Public Class DownloadTests
    Implements IClassFixture(Of WaterOneFlowFixture)

    ' Each TimeSeries row as "FeatureID TSTypeID date value".
    Private Shared Function Series(ByVal session As Session) As String()
        ' A null date or value prints as "-", which is how a placeholder row for a station without
        ' data shows up; rows come ordered by OBJECTID.
        Return session.Rows("TimeSeries").Select(Function(r) CStr(r("FeatureID")) & " " & CStr(r("TSTypeID")) & " " &
            If(IsDBNull(r("TSDateTime")), "-", CDate(r("TSDateTime")).ToString("yyyy-MM-dd")) & " " &
            If(IsDBNull(r("TSValue")), "-", CStr(r("TSValue")))).ToArray()
    End Function

    ' Presses OK with the one source checked.
    Private Shared Sub Download(ByVal session As Session, ByVal source As String)
        ' Tick clears every source before the callback, so only this one source runs.
        session.Click(Sub(s)
                          s.Check(source)
                          s.Press("OK_Button1")
                      End Sub)
    End Sub

    <Fact>
    Public Sub DaymetWritesEachValueAndOneTSTypeRow()
        Dim session As New Session
        session.AddLayer("SamplePoints")
        Dim output As New StringWriter
        Dim console As TextWriter = System.Console.Out
        ' Console output is captured to check the progress line; the Finally restores it even if
        ' the download throws.
        System.Console.SetOut(output)
        Try
            Download(session, "D_maxtemp")
        Finally
            System.Console.SetOut(console)
        End Try
        ' Two values for each of the three points, all written under TSTypeID 1.
        Assert.Equal({"101 1 2000-01-01 10", "101 1 2000-01-02 10.5", "102 1 2000-01-01 11", "102 1 2000-01-02 11.5",
                      "103 1 2000-01-01 12", "103 1 2000-01-02 12.5"}, Series(session))
        Dim row As DataRow = session.Rows("TimeSeries")(0)
        ' The first row carries these fixed censor, offset and unit fields.
        Assert.Equal({"nc", "-06:00", "m", "surface"}, {row("CensorCode"), row("UTCOffset"), row("OffsetUnits"), row("OffsetDesc")})
        Dim tsType As DataRow = session.Rows("TSType").Single()
        ' The expected variable name stops at 30 characters, so this fixes that length.
        Assert.Equal({"1", "Temperature, air, daily maximu", "degree celsius"}, {CStr(tsType("TSTypeID")), tsType("Variable"), tsType("Units")})
        ' "3 of 3" follows from the three points in the layer.
        Assert.Contains("Processing location 3 of 3 for max temperature (deg C)", output.ToString())
        Assert.StartsWith("Finished with time series download.", session.Messages.Single())
        ' The run must leave no graphic elements in the map.
        Assert.Empty(CType(CType(session.ArcMap.Document, ESRI.ArcGIS.ArcMapUI.IMxDocument).FocusMap, Map).Elements)
    End Sub

    <Fact>
    Public Sub DaymetSendsThePointWithAPeriodUnderACommaCulture()
        Dim session As New Session
        session.AddLayer("SamplePoints", "HydroID = 101")
        Dim culture As System.Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' A culture with a comma decimal separator; Click copies it to the UI thread, and the
        ' Finally restores it because later tests run on the same thread.
        Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("de-DE")
        Try
            session.Click(Sub(s)
                              ' The range typed here is wider than the served data, yet only point
                              ' 101's two values must come back.
                              s.Control(Of TextBox)("Startdate_box").Text = "1990-01-01"
                              s.Control(Of TextBox)("Enddate_box").Text = "2003-12-31"
                              s.Check("D_maxtemp")
                              s.Press("OK_Button1")
                          End Sub)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Equal({"101 1 2000-01-01 10", "101 1 2000-01-02 10.5"}, Series(session))
    End Sub

    ''' <summary>
    ''' Expected rows are joined by commas and split at the assert; "- -" rows are placeholders for
    ''' points that got no values.
    ''' </summary>
    <Theory>
    <InlineData("U_totprecip", "101 8 2001-06-01 0,101 8 2001-06-02 0.2,101 8 2001-06-03 0.5,102 8 2001-06-01 1,102 8 2001-06-02 1.2,102 8 2001-06-03 1.5,103 8 2001-06-01 2,103 8 2001-06-02 2.2,103 8 2001-06-03 2.5")>
    <InlineData("USGS_GW_level", "101 10 - -,102 10 2002-05-01 12.5,102 10 2002-06-01 13.1,103 10 - -")>
    Public Sub EachSourceWritesTheValuesOfEachPoint(ByVal source As String, ByVal expected As String)
        Dim session As New Session
        session.AddLayer("SamplePoints")
        Download(session, source)
        Assert.Equal(expected.Split(","c), Series(session))
    End Sub

    <Fact>
    Public Sub DaymetNeedsGeographicCoordinates()
        Dim session As New Session
        ' A projected spatial reference makes the run stop with the geographic-coordinates message
        ' before any row is written.
        session.Edit(Sub(data) data.Tables("SamplePoints").ExtendedProperties("SpatialReference") = "NAD_1983_UTM_Zone_14N")
        session.AddLayer("SamplePoints")
        Download(session, "D_precip")
        Assert.StartsWith("HydroGET currently works with point layers in geographic coordinates", session.Messages(0))
        Assert.Empty(session.Rows("TimeSeries"))
    End Sub

    <Fact>
    Public Sub UsgsBySiteCodeGivesAPlaceholderRowForASiteWithoutData()
        Dim session As New Session
        session.AddLayer("SamplePoints")
        Download(session, "USGS_DailyStreamFlow")
        ' Point 103 gets a placeholder row, and the message counts 2 of 3 stations with data.
        Assert.Equal({"101 9 1995-03-01 410", "101 9 1995-03-02 395", "101 9 2003-12-31 512", "102 9 1998-07-01 31",
                      "102 9 1998-07-02 29", "103 9 - -"}, Series(session))
        Assert.Contains("Out of 3 stations: " & vbCrLf & "Only 2 station(s) had data available", session.Messages.Single())
        Assert.Equal("Discharge", session.Rows("TSType").Single()("Variable"))
    End Sub

    <Fact>
    Public Sub OlderTableAndColumnNamesAreWritten()
        Dim session As New Session
        ' The older names Variables and VarID are set in both tables, and the run must write to
        ' them.
        session.Edit(Sub(data)
                         data.Tables("TSType").TableName = "Variables"
                         data.Tables("TimeSeries").Columns("TSTypeID").ColumnName = "VarID"
                         data.Tables("Variables").Columns("TSTypeID").ColumnName = "VarID"
                     End Sub)
        session.AddLayer("SamplePoints", "HydroID = 102")
        Download(session, "USGS_DailyStreamFlow")
        Assert.Equal({9, 9}, session.Rows("TimeSeries").Select(Function(r) CInt(r("VarID"))).ToArray())
        Assert.Equal("Discharge", session.Rows("Variables").Single()("Variable"))
    End Sub

    <Fact>
    Public Sub SelectionLimitsThePoints()
        Dim session As New Session
        ' Watershed comes first so the point layer is not the first layer; only the selected
        ' feature 102 is downloaded.
        session.AddLayer("Watershed")
        session.AddLayer("SamplePoints", "HydroID = 102")
        Download(session, "USGS_DailyStreamFlow")
        Assert.Equal({"102 9 1998-07-01 31", "102 9 1998-07-02 29"}, Series(session))
    End Sub

    <Fact>
    Public Sub ReplaceEmptiesTheTableAndAppendKeepsIt()
        Dim session As New Session
        session.AddLayer("SamplePoints", "HydroID = 102")
        ' A row written earlier, with FeatureID 7 and TSTypeID 7.
        session.Edit(Sub(data) data.Tables("TimeSeries").Rows.Add(1, 7, 7, #1/1/2000#, 5.0))
        session.Click(Sub(s)
                          s.Check("USGS_DailyStreamFlow")
                          ' Append keeps the earlier row ahead of the new ones; the following
                          ' Download uses the default Replace, which clears it.
                          s.Control(Of RadioButton)("AppendOption").Checked = True
                          s.Press("OK_Button1")
                      End Sub)
        Assert.Equal({"7 7 2000-01-01 5", "102 9 1998-07-01 31", "102 9 1998-07-02 29"}, Series(session))
        Download(session, "USGS_DailyStreamFlow")
        Assert.Equal({"102 9 1998-07-01 31", "102 9 1998-07-02 29"}, Series(session))
    End Sub

    <Fact>
    Public Sub CustomSinglePointCallsTheServiceTypedIn()
        Dim session As New Session
        session.AddLayer("SamplePoints")
        session.Click(Sub(s)
                          s.Check("Custom_SinglePoint")
                          ' Entry 0 of the service list; the typed HydroID 55 becomes the
                          ' FeatureID of every row, under TSTypeID 999.
                          s.Control(Of ComboBox)("AdvWSDL_box").SelectedIndex = 0
                          s.Control(Of TextBox)("AdvHydroID").Text = "55"
                          s.Press("OK_Button1")
                      End Sub)
        Assert.Equal({"55 999 2003-05-01 0.42", "55 999 2003-06-01 0.38"}, Series(session))
    End Sub

    <Fact>
    Public Sub AWsdlThatIsNotFoundGivesItsMessage()
        Dim session As New Session
        session.AddLayer("SamplePoints")
        session.Click(Sub(s)
                          s.Check("Custom_SinglePoint")
                          ' An address with no answer gives this message, and a placeholder row
                          ' for 77 is still written.
                          s.Control(Of ComboBox)("AdvWSDL_box").Text = "http://waterdata.example/missing?WSDL"
                          s.Control(Of TextBox)("AdvHydroID").Text = "77"
                          s.Press("OK_Button1")
                      End Sub)
        Assert.Equal("The wsdl, http://waterdata.example/missing?WSDL, does not link to an existing website.  Click OK to skip to next station.", session.Messages(0))
        Assert.Equal({"77 999 - -"}, Series(session))
    End Sub

    <Fact>
    Public Sub CustomMultiplePointsReadsEachPointsColumns()
        Dim session As New Session
        session.AddLayer("SamplePoints")
        ' Each point's own columns choose the service and variable, so point 103 gets TSTypeID 4
        ' while the others get 9.
        Download(session, "Custom_MultiPoint")
        Assert.Equal({"101 9 1995-03-01 410", "101 9 1995-03-02 395", "101 9 2003-12-31 512", "102 9 1998-07-01 31",
                      "102 9 1998-07-02 29", "103 4 2000-01-01 42", "103 4 2000-01-02 42.5"}, Series(session))
        session.Click(Sub(s)
                          s.Check("Custom_MultiPoint")
                          ' Clearing the AuthCode column gives the error as the second message;
                          ' the table then ends empty, so the first run's rows are gone although
                          ' this run stops.
                          s.Control(Of ComboBox)("AuthCode_field").SelectedIndex = -1
                          s.Press("OK_Button1")
                      End Sub)
        Assert.Equal("Error: Column for AuthCode is not defined.  Please try again.", session.Messages(1))
        Assert.Empty(session.Rows("TimeSeries"))
    End Sub
End Class
