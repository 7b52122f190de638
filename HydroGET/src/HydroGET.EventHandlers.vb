' Event handlers for the HydroGET form: they keep the two USGS checkboxes exclusive, show or hide
' the layer and ID controls per tab, enable the custom input boxes, and hand work to the
' IO_related module. That module reaches the form through the shared g_TSForm instance, so the
' work it does in response to these events lands on that instance. Populate_Layers must fill
' input_layer and LayerList before the field and WSDL handlers can run.
Option Strict Off
Option Explicit On
Partial Public Class HydroGET
  Inherits System.Windows.Forms.Form

  Private Sub TimeSeries_Downloader2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

  End Sub

  Private Sub cancel_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_button.Click
    ' When the user clicks the CANCEL button, this should make the form close immediately. 
    Me.DialogResult = Windows.Forms.DialogResult.Cancel
    ' Clears the shared instance's layer and ID lists on cancel; Populate_Layers clears and
    ' refills input_layer on the next run.
    g_TSForm.ID_field.Items.Clear()
    g_TSForm.input_layer.Items.Clear()
    Me.Close()
  End Sub

  Private Sub OK_Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button1.Click
    ' When the form is shown modally, setting DialogResult ends the dialog, so no explicit Close
    ' is needed here.
    Me.DialogResult = Windows.Forms.DialogResult.OK
  End Sub

  Private Sub input_layer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles input_layer.SelectedIndexChanged
    ' Populate_Fields uses SelectedIndex as the key into LayerList, whose keys 0..n-1 were added
    ' in the same order as the combobox items. It also runs when Populate_Layers sets
    ' SelectedIndex to 0.
    Populate_Fields()
  End Sub

  Private Sub Browse_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browse_button.Click
    File_dialog()

  End Sub


  Private Sub USGS_GW_level_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USGS_GW_level.CheckedChanged
    ' Checking one USGS option unchecks the other, but unchecking never rechecks anything, so both
    ' can end up clear.
    If USGS_GW_level.Checked = True Then
      USGS_DailyStreamFlow.Checked = False
    End If
  End Sub

  Private Sub USGS_DailyStreamFlow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USGS_DailyStreamFlow.CheckedChanged
    If USGS_DailyStreamFlow.Checked = True Then
      USGS_GW_level.Checked = False
    End If
  End Sub


  ''' <summary>
  ''' Handles Enter, not Click, so it runs whenever this tab becomes active.
  ''' </summary>
  Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
    'SINGLE POINT TAB
    input_layer.Visible = True
    ID_field.Visible = True
    Label4.Visible = True
    Label1.Visible = True
  End Sub

  Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
    'MULTI POINT TAB
    input_layer.Visible = True
    ID_field.Visible = True
    Label4.Visible = True
    Label1.Visible = True
  End Sub

  Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
    'OTHER TAB
    input_layer.Visible = True
    ID_field.Visible = True
    Label4.Visible = True
    Label1.Visible = True
  End Sub

  Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Enter
    'ADVANCED TAB
    input_layer.Visible = False
    ID_field.Visible = False
    Label4.Visible = False
    Label1.Visible = False
  End Sub

  Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Enter
    'OPTIONS TAB
    input_layer.Visible = True
    ID_field.Visible = True
    Label4.Visible = True
    Label1.Visible = True
  End Sub

  Private Sub Custom_SinglePoint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Custom_SinglePoint.CheckedChanged
    ' Each box follows the checkbox, so unchecking disables them all again.
    AdvWSDL_box.Enabled = Custom_SinglePoint.Checked
    AdvParam1_box.Enabled = Custom_SinglePoint.Checked
    AdvParam2_box.Enabled = Custom_SinglePoint.Checked
    AdvParam3_box.Enabled = Custom_SinglePoint.Checked
    AdvParam4_box.Enabled = Custom_SinglePoint.Checked
    AdvParam5_box.Enabled = Custom_SinglePoint.Checked
    advTSTypeID.Enabled = Custom_SinglePoint.Checked
    AdvHydroID.Enabled = Custom_SinglePoint.Checked

  End Sub
  Private Sub AdvWSDL_box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvWSDL_box.SelectedIndexChanged
    ' The selected item's position picks the example values. The WSDL items added in
    ' Populate_Layers must stay in the same order as the example arrays.
    Populate_Custom_SinglePoint_inputs()
  End Sub

  Private Sub Custom_MultiPoint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Custom_MultiPoint.CheckedChanged
    ' These toggle controls on g_TSForm rather than on Me.
    g_TSForm.WSDL_field.Enabled = Custom_MultiPoint.Checked
    g_TSForm.Network_field.Enabled = Custom_MultiPoint.Checked
    g_TSForm.SiteCode_field.Enabled = Custom_MultiPoint.Checked
    g_TSForm.Varcode_field.Enabled = Custom_MultiPoint.Checked
    g_TSForm.StartDate_field.Enabled = Custom_MultiPoint.Checked
    g_TSForm.EndDate_field.Enabled = Custom_MultiPoint.Checked
    g_TSForm.AuthCode_field.Enabled = Custom_MultiPoint.Checked
    g_TSForm.HydroID_field.Enabled = Custom_MultiPoint.Checked
    g_TSForm.TSTypeID_field.Enabled = Custom_MultiPoint.Checked

  End Sub
End Class
