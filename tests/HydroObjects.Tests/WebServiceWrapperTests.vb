Imports HydroObjects

''' <summary>
''' Each test calls the wrapper against the service the fixture serves locally.
''' </summary>
Public Class WebServiceWrapperTests
    Implements IClassFixture(Of WaterOneFlowFixture)

    Private Const Wsdl As String = "http://river.sdsc.edu/wateroneflow/NWIS/DailyValues.asmx?WSDL"

    Private Shared Function Dates(ByVal startDate As String, ByVal endDate As String) As String()
        Dim result As Object = New WebServiceWrapper().InvokeCall(Wsdl, "WaterOneFlow", "GetValuesObject",
            New Object() {"NWIS:08158000", "NWIS:00060", startDate, endDate, ""})
        ' A range with no data leaves values as Nothing, and the result is then empty.
        If result.timeSeries.values Is Nothing Then Return New String() {}
        Dim found As New List(Of String)
        For Each v As Object In result.timeSeries.values.value
            found.Add(Format(v.dateTime, "yyyy-MM-dd") & "=" & v.Value)
        Next
        Return found.ToArray()
    End Function

    <Fact>
    Public Sub InvokeCallReturnsTheSiteValuesBetweenTheDates()
        ' The wide range gives the three served values; the later range gives none.
        Assert.Equal(New String() {"1995-03-01=410", "1995-03-02=395", "2003-12-31=512"}, Dates("1990-01-01", "2003-12-31"))
        Assert.Empty(Dates("2005-01-01", "2006-12-31"))
    End Sub

    <Fact>
    Public Sub InvokeCallOnAnUnknownPathFailsWith404()
        ' An unknown path must throw with the 404 status in its message.
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Sub() Call New WebServiceWrapper().InvokeCall(
            "http://river.sdsc.edu/wateroneflow/nowhere/?WSDL", "WaterOneFlow", "GetValuesObject", New Object() {}))
        Assert.Contains("(404) Not Found", ex.Message)
    End Sub

    <Fact>
    Public Sub EnumStringReadsAMemberByName()
        Dim wrapper As New WebServiceWrapper
        ' EnumString gives the member's name for a known name of the enum's type and Nothing for
        ' an unknown one.
        Assert.Equal("Friday", wrapper.EnumString("Friday", DayOfWeek.Monday))
        Assert.Null(wrapper.EnumString("Someday", DayOfWeek.Monday))
    End Sub

    <Fact>
    Public Sub DownloadWebASCIIReturnsTheWsdlText()
        ' The WSDL is returned as plain text, holding the service and operation names.
        Dim text As String = New WebServiceWrapper().DownloadWebASCII(Wsdl)
        Assert.Contains("service name=""WaterOneFlow""", text)
        Assert.Contains("GetValuesObject", text)
    End Sub
End Class
