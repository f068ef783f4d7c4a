' Keeps the truck-load fields of the form in step with the truck chosen by option buttons, reading
' the values from the loaded Excel workbook. When a truck option changes, the handler stores the
' truck's name in TruckName. It then uses that name as a named range on the template sheet and
' copies the cells laid out below it into three grids of text boxes. Only the user-defined truck
' leaves those boxes editable and lets the truck be saved. Two small handlers tie each vehicle
' text box's enabled state to its own option.
Option Explicit On
Imports Microsoft.Office.Interop

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for each of the six truck options, both when one is unchecked and when one is checked.
    ''' The TruckName comparisons below stop repeat events from re-running per-truck side effects
    ''' such as the BCL message.
    ''' </summary>
    Private Sub Truck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obCL625.CheckedChanged, obBCL625.CheckedChanged, obCL625ONT.CheckedChanged, obCL750.CheckedChanged, obCL800AB.CheckedChanged, obUserTruck.CheckedChanged

        Dim msg As String = ""
        Dim Ctrl As Object

        ' Without a loaded workbook xlBook cannot be read, so the user is sent back to the first
        ' tab and nothing else changes.
        If FileStatus <> "Loaded" Then MsgBox("BRIDGframe Example File NOT Loaded", vbExclamation, "BRIDGframe") : SSTab1.SelectTab(0) : Exit Sub

        ' ws is form-level state, and every read below goes through it.
        ws = xlBook.Worksheets("ws")                         'Select Template File Worksheet
        ' If no option is checked, TruckName keeps its previous value and the boxes below are
        ' reloaded from that truck.
        If obCL625.Checked = True Then
            If TruckName <> "CL_625" Then TruckName = "CL_625" : obFixVeh.Enabled = True
        ElseIf obCL625ONT.Checked = True Then
            If TruckName <> "CL_625_ONT" Then TruckName = "CL_625_ONT" : obFixVeh.Enabled = True
        ElseIf obBCL625.Checked = True Then
            If TruckName <> "BCL_625" Then
                ' The BCL truck cannot use a fixed vehicle, so that option is cleared and locked
                ' and its box is emptied. The other trucks re-enable it only when the truck
                ' actually changes.
                TruckName = "BCL_625" : obFixVeh.Checked = False : obFixVeh.Enabled = False : tbFixVehicle.Text = ""
                msg = "Please refer to the manual for suggestions regarding vehicle"
                msg &= vbCr & "increment length and number of result divisions to limit"
                msg &= vbCr & "run time for the BCL truck analysis"
                MsgBox(msg, vbInformation, "BRIDGframe")
            End If
        ElseIf obCL750.Checked = True Then
            If TruckName <> "CL_750" Then TruckName = "CL_750" : obFixVeh.Enabled = True
        ElseIf obCL800AB.Checked = True Then
            If TruckName <> "CL_800_AB" Then TruckName = "CL_800_AB" : obFixVeh.Enabled = True
        ElseIf obUserTruck.Checked = True Then
            If TruckName <> "User_Defined" Then TruckName = "User_Defined" : obFixVeh.Enabled = True
        End If

        ' The named range marks the top-left cell of a truck's block, and offsets count rows and
        ' columns from it. Rows 2 to 6 across columns 0 to 5 fill the tbTLA boxes, numbered (row -
        ' 2) * 6 + column. For example, tbTLA_13 comes from Offset(4, 1): (4 - 2) * 6 + 1 = 13.
        tbTLA_0.Text = ws.Range(TruckName).Offset(2, 0).Value
        tbTLA_6.Text = ws.Range(TruckName).Offset(3, 0).Value
        tbTLA_12.Text = ws.Range(TruckName).Offset(4, 0).Value
        tbTLA_18.Text = ws.Range(TruckName).Offset(5, 0).Value
        tbTLA_24.Text = ws.Range(TruckName).Offset(6, 0).Value
        tbTLA_1.Text = ws.Range(TruckName).Offset(2, 1).Value
        tbTLA_7.Text = ws.Range(TruckName).Offset(3, 1).Value
        tbTLA_13.Text = ws.Range(TruckName).Offset(4, 1).Value
        tbTLA_19.Text = ws.Range(TruckName).Offset(5, 1).Value
        tbTLA_25.Text = ws.Range(TruckName).Offset(6, 1).Value
        tbTLA_2.Text = ws.Range(TruckName).Offset(2, 2).Value
        tbTLA_8.Text = ws.Range(TruckName).Offset(3, 2).Value
        tbTLA_14.Text = ws.Range(TruckName).Offset(4, 2).Value
        tbTLA_20.Text = ws.Range(TruckName).Offset(5, 2).Value
        tbTLA_26.Text = ws.Range(TruckName).Offset(6, 2).Value
        tbTLA_3.Text = ws.Range(TruckName).Offset(2, 3).Value
        tbTLA_9.Text = ws.Range(TruckName).Offset(3, 3).Value
        tbTLA_15.Text = ws.Range(TruckName).Offset(4, 3).Value
        tbTLA_21.Text = ws.Range(TruckName).Offset(5, 3).Value
        tbTLA_27.Text = ws.Range(TruckName).Offset(6, 3).Value
        tbTLA_4.Text = ws.Range(TruckName).Offset(2, 4).Value
        tbTLA_10.Text = ws.Range(TruckName).Offset(3, 4).Value
        tbTLA_16.Text = ws.Range(TruckName).Offset(4, 4).Value
        tbTLA_22.Text = ws.Range(TruckName).Offset(5, 4).Value
        tbTLA_28.Text = ws.Range(TruckName).Offset(6, 4).Value
        tbTLA_5.Text = ws.Range(TruckName).Offset(2, 5).Value
        tbTLA_11.Text = ws.Range(TruckName).Offset(3, 5).Value
        tbTLA_17.Text = ws.Range(TruckName).Offset(4, 5).Value
        tbTLA_23.Text = ws.Range(TruckName).Offset(5, 5).Value
        tbTLA_29.Text = ws.Range(TruckName).Offset(6, 5).Value

        ' Rows 8 to 11 fill tbAS with the same six-column numbering, and row 7 is not read. For
        ' example, Offset(10, 2) gives (10 - 8) * 6 + 2 = 14, so it fills tbAS_14.
        tbAS_0.Text = ws.Range(TruckName).Offset(8, 0).Value
        tbAS_6.Text = ws.Range(TruckName).Offset(9, 0).Value
        tbAS_12.Text = ws.Range(TruckName).Offset(10, 0).Value
        tbAS_18.Text = ws.Range(TruckName).Offset(11, 0).Value
        tbAS_1.Text = ws.Range(TruckName).Offset(8, 1).Value
        tbAS_7.Text = ws.Range(TruckName).Offset(9, 1).Value
        tbAS_13.Text = ws.Range(TruckName).Offset(10, 1).Value
        tbAS_19.Text = ws.Range(TruckName).Offset(11, 1).Value
        tbAS_2.Text = ws.Range(TruckName).Offset(8, 2).Value
        tbAS_8.Text = ws.Range(TruckName).Offset(9, 2).Value
        tbAS_14.Text = ws.Range(TruckName).Offset(10, 2).Value
        tbAS_20.Text = ws.Range(TruckName).Offset(11, 2).Value
        tbAS_3.Text = ws.Range(TruckName).Offset(8, 3).Value
        tbAS_9.Text = ws.Range(TruckName).Offset(9, 3).Value
        tbAS_15.Text = ws.Range(TruckName).Offset(10, 3).Value
        tbAS_21.Text = ws.Range(TruckName).Offset(11, 3).Value
        tbAS_4.Text = ws.Range(TruckName).Offset(8, 4).Value
        tbAS_10.Text = ws.Range(TruckName).Offset(9, 4).Value
        tbAS_16.Text = ws.Range(TruckName).Offset(10, 4).Value
        tbAS_22.Text = ws.Range(TruckName).Offset(11, 4).Value
        tbAS_5.Text = ws.Range(TruckName).Offset(8, 5).Value
        tbAS_11.Text = ws.Range(TruckName).Offset(9, 5).Value
        tbAS_17.Text = ws.Range(TruckName).Offset(10, 5).Value
        tbAS_23.Text = ws.Range(TruckName).Offset(11, 5).Value

        ' Row 13 alone feeds the six tbDLA boxes, one per column, and row 12 is not read.
        tbDLA_0.Text = ws.Range(TruckName).Offset(13, 0).Value
        tbDLA_1.Text = ws.Range(TruckName).Offset(13, 1).Value
        tbDLA_2.Text = ws.Range(TruckName).Offset(13, 2).Value
        tbDLA_3.Text = ws.Range(TruckName).Offset(13, 3).Value
        tbDLA_4.Text = ws.Range(TruckName).Offset(13, 4).Value
        tbDLA_5.Text = ws.Range(TruckName).Offset(13, 5).Value

        ' Both branches hide gb2Trucks and clear the three group options. They differ in whether
        ' the truck data may be edited and saved.
        If obUserTruck.Checked = True Then
            gb2Trucks.Visible = False
            gbTruckGroups.Visible = True
            obGroups1.Checked = False
            obGroups2.Checked = False
            obGroups3.Checked = False
            lbGroups.Text = ""
            cbSaveTruck.Enabled = True
            For Each Ctrl In gbTrucks.Controls
                ' Ctrl is declared as Object, so Enabled is set through a late-bound call. Only
                ' text boxes placed directly inside gbTrucks are affected.
                If TypeOf Ctrl Is TextBox Then Ctrl.Enabled = True
            Next
        Else
            gb2Trucks.Visible = False
            gbTruckGroups.Visible = False
            obGroups1.Checked = False
            obGroups2.Checked = False
            obGroups3.Checked = False
            cbSaveTruck.Enabled = False
            ' Unchecking cbSaveTruck as well as disabling it means that choosing a built-in truck
            ' does not leave it marked for saving.
            cbSaveTruck.Checked = False
            For Each Ctrl In gbTrucks.Controls
                If TypeOf Ctrl Is TextBox Then Ctrl.Enabled = False
            Next
        End If

    End Sub

    ''' <summary>
    ''' Each vehicle box can be edited only while its option is ticked.
    ''' </summary>
    Private Sub obFixVeh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obFixVeh.CheckedChanged
        ' When the BCL truck unchecks obFixVeh, this handler runs and locks tbFixVehicle as well.
        tbFixVehicle.Enabled = obFixVeh.Checked
    End Sub

    Private Sub obIncrVeh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obIncrVeh.CheckedChanged
        tbIncrVehicle.Enabled = obIncrVeh.Checked
    End Sub
End Class
