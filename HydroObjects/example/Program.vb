' Calls one WaterOneFlow service through WebServiceWrapper and prints the dates and values:
' USGS daily streamflow at site 08158000, 1995-01-01 to 2003-12-31.
Imports HydroObjects

Module Program
    Sub Main()
        Dim service As New WebServiceWrapper
        Dim params As Object() = {"NWIS:08158000", "NWIS:00060", "1995-01-01", "2003-12-31", ""}
        Dim result As Object = service.InvokeCall("http://river.sdsc.edu/wateroneflow/NWIS/DailyValues.asmx?WSDL", "WaterOneFlow", "GetValuesObject", params)
        For Each v As Object In result.timeSeries.values.value
            Console.WriteLine(Format(v.dateTime, "yyyy-MM-dd") & vbTab & v.Value)
        Next
    End Sub
End Module
