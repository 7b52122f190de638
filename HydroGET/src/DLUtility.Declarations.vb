Imports ESRI.ArcGIS.Framework

Partial Public Class DLUtility
    Private m_pMouseCursor As IMouseCursor
    ' The custom single-point service, its parameter count, and the TSTypeID and HydroID typed in.
    Public AdvWSDL As String
    Public AdvParamCount As Integer
    Public AdvTSTypeID As String
    Public AdvHydroID As String
    ' Points in the current pass, and the stations without data: with an empty answer (zero
    ' records) or with no answer (bad), both counting as unavailable.
    Public NumFeatures As Long
    Public Unavailable_Stations As Long
    Public Zero_Records_Stations As Long
    Public Bad_Stations As Long
End Class
