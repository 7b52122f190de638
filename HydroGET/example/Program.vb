' Does ArcMap's part in starting HydroGET and no more: opens the geodatabase file named first,
' puts the feature classes named after it into the focus map in that order (an argument holding
' one of "=<> " is instead a where clause that selects features of the first layer), creates the
' command, hands it the application and presses its button.
'   HydroGETExample.exe HydroGET.mdb SamplePoints ["HydroID = 101"]
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Geodatabase
Imports HydroGET

Module Program
    <STAThread>
    Sub Main(ByVal args As String())
        Dim arcMap As New ESRI.ArcGIS.ArcMapUI.Application
        Dim workspace As IFeatureWorkspace = New AccessWorkspaceFactory().OpenFromFile(args(0), 0)
        Dim map As IMap = CType(arcMap.Document, IMxDocument).FocusMap
        Dim first As FeatureLayer = Nothing
        For Each arg As String In args.Skip(1)
            If arg.IndexOfAny("=<> ".ToCharArray()) >= 0 Then
                first.SelectFeatures(New QueryFilter With {.WhereClause = arg})
            Else
                Dim layer As New FeatureLayer With {.Name = arg, .FeatureClass = workspace.OpenFeatureClass(arg)}
                map.AddLayer(layer)
                If first Is Nothing Then first = layer
            End If
        Next
        Dim command As New DLUtility
        command.OnCreate(arcMap)
        command.OnClick()
    End Sub
End Module
