' Starts HydroGET as ArcMap does, all tests on one UI thread, and plays the user: a timer in the
' dialog's modal loop sets its controls and presses a button; message boxes are read and closed.
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Geodatabase

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One Session per test: its own geodatabase copy, an application whose focus map receives the
''' layers, and the texts of every message box seen.
''' </summary>
Public Class Session
    ''' <summary>
    ''' Every source check box; Tick clears them all before handing the dialog to the test.
    ''' </summary>
    Private Shared ReadOnly Sources As String() = {"D_maxtemp", "D_mintemp", "D_avgtemp", "D_precip", "D_vapor", "D_solar",
        "D_daylength", "U_totprecip", "USGS_DailyStreamFlow", "USGS_GW_level", "Custom_SinglePoint", "Custom_MultiPoint"}
    ''' <summary>
    ''' Drained by one STA thread, so the dialog, its timers and the COM objects of every test live
    ''' on that single thread.
    ''' </summary>
    Private Shared ReadOnly Work As New BlockingCollection(Of Action)
    ''' <summary>
    ''' The shared initializer starts that thread the first time the class is used.
    ''' </summary>
    Private Shared ReadOnly UiThread As Thread = StartUiThread()

    Public ReadOnly Database As String
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly ArcMap As New ESRI.ArcGIS.ArcMapUI.Application
    Public Dialog As Form
    Public DefaultPath As String

    Public Sub New()
        ' A new folder per session keeps tests from sharing a database file; the .mdb name passes
        ' the export path check.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Database = Path.Combine(folder, "HydroGET.mdb")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HydroGET.mdb"), Database)
    End Sub

    Private Shared Function StartUiThread() As Thread
        Dim t As New Thread(Sub()
                                For Each action As Action In Work.GetConsumingEnumerable()
                                    action()
                                Next
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Opens a fresh workspace each call; a where clause, when given, selects features so the
    ''' command sees a selection.
    ''' </summary>
    Public Function Layer(ByVal name As String, Optional ByVal where As String = Nothing) As FeatureLayer
        Dim workspace As IFeatureWorkspace = New AccessWorkspaceFactory().OpenFromFile(Database, 0)
        Dim result As New FeatureLayer With {.Name = name, .FeatureClass = workspace.OpenFeatureClass(name)}
        If where IsNot Nothing Then result.SelectFeatures(New QueryFilter With {.WhereClause = where})
        Return result
    End Function

    Public Function AddLayer(ByVal name As String, Optional ByVal where As String = Nothing) As FeatureLayer
        Dim result As FeatureLayer = Layer(name, where)
        CType(ArcMap.Document, IMxDocument).FocusMap.AddLayer(result)
        Return result
    End Function

    Public Function Rows(ByVal table As String) As DataRow()
        Dim data As New DataSet
        data.ReadXml(Database, XmlReadMode.ReadSchema)
        ' Rows are read back from the file on every call and ordered by OBJECTID, so they follow
        ' write order.
        Return data.Tables(table).Select("", "OBJECTID")
    End Function

    Public Sub Edit(ByVal change As Action(Of DataSet))
        Dim data As New DataSet
        data.ReadXml(Database, XmlReadMode.ReadSchema)
        change(data)
        ' Written back with its schema so later reads keep the column types.
        data.WriteXml(Database, XmlWriteMode.WriteSchema)
    End Sub

    Public Function Control(Of T As Control)(ByVal name As String) As T
        ' Searches nested controls too; Single throws when the name is missing or repeated.
        Return CType(Dialog.Controls.Find(name, True).Single(), T)
    End Function

    Public Sub Check(ByVal name As String)
        Control(Of CheckBox)(name).Checked = True
    End Sub

    Public Sub Press(ByVal name As String)
        Control(Of Button)(name).PerformClick()
    End Sub

    ''' <summary>
    ''' Presses the command's button: the user acts on the dialog, which is given with no source
    ''' checked and the export path on this session's geodatabase (the default kept in DefaultPath).
    ''' The command runs in the caller's culture.
    ''' </summary>
    Public Sub Click(ByVal user As Action(Of Session))
        ' Carries an exception from the UI thread back here to be rethrown.
        Dim failure As Exception = Nothing
        Dim culture As System.Globalization.CultureInfo = Thread.CurrentThread.CurrentCulture
        Using done As New ManualResetEventSlim
            Work.Add(Sub()
                         ' The command runs in the caller's culture, which the culture test relies
                         ' on.
                         Thread.CurrentThread.CurrentCulture = culture
                         Try
                             Dim command As New DLUtility
                             command.OnCreate(ArcMap)
                             Dim acted As Boolean = False
                             ' The timer ticks inside OnClick's modal loop; acted makes the user
                             ' act only once per Click.
                             Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                             AddHandler timer.Tick, Sub() Tick(user, acted)
                             timer.Start()
                             command.OnClick()
                             timer.Stop()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            ' Guards against a dialog that is never closed.
            If Not done.Wait(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("HydroGET did not return")
        End Using
        ' Rethrown with the full text, including the UI thread's stack.
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    Private Sub Tick(ByVal user As Action(Of Session), ByRef acted As Boolean)
        For Each form As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form).ToArray()
            If Not form.Visible Then Continue For
            If TypeOf form Is Global.HydroGET.HydroGET Then
                ' Once the user has acted, later ticks skip the dialog and only close message
                ' boxes.
                If acted Then Continue For
                acted = True
                Dialog = form
                For Each name As String In Sources
                    Control(Of CheckBox)(name).Checked = False
                Next
                DefaultPath = Control(Of TextBox)("exportpath").Text
                Control(Of TextBox)("exportpath").Text = Database
                user(Me)
            Else
                ' Any other visible form is taken as a message box; its private msgbox_text field
                ' is read by reflection, so a form without that field makes this line throw.
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)))
                form.Close()
            End If
        Next
    End Sub
End Class
