Option Strict Off
Option Explicit On
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing
Imports Microsoft.Win32

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    '---------------------------------------------------------------------------------------------
    Private Sub FillvbFactors2()
        ' xlBook must already be open, and this sheet must contain the named ranges ExtULS,
        ' ExtFLS, IntULS and IntFLS, or the Range calls below fail. wf is a class field, so it
        ' still points at this sheet after the method returns.
        wf = xlBook.Worksheets("FRACTIONS2")

        'Fill combination factors  (left Hand)
        '------------------------
        lbF1.Text = wf.Range("ExtULS").Offset(0, -2).Value    'Angl
        ' Each label sits two columns left of the ULS anchor, one row per combination (rows 0 to
        ' 8). ExtULS must therefore be in column C or further right so that Offset(-2) stays on
        ' the sheet.
        lbF2.Text = wf.Range("ExtULS").Offset(1, -2).Value    'Resp
        lbF3.Text = wf.Range("ExtULS").Offset(2, -2).Value    'VP
        lbF4.Text = wf.Range("ExtULS").Offset(3, -2).Value    'Aust
        lbF5.Text = wf.Range("ExtULS").Offset(4, -2).Value    'Salt
        lbF6.Text = wf.Range("ExtULS").Offset(5, -2).Value    'Elev
        lbF7.Text = wf.Range("ExtULS").Offset(6, -2).Value    'Site
        lbF8.Text = wf.Range("ExtULS").Offset(7, -2).Value    'No U ULS
        ' With Option Strict Off the cell value is converted late-bound. A blank cell gives an
        ' empty label, and the blocks below hide a row whenever its label is empty.
        lbF9.Text = wf.Range("ExtULS").Offset(8, -2).Value    'No U ULS

        '------------------------------
        '  EXTERNAL BEAM (left hand)
        '------------------------------
        '******************************************************************************
        'GBeam Angl (leftHand)
        tbF11.Text = Format(wf.Range("ExtULS").Value, "0.000")   'GBeam Angl
        ' Format "0.000" always shows three decimals, for example 1.35 becomes "1.350" and 0.8
        ' becomes "0.800".
        tbF13.Text = Format(wf.Range("ExtULS").Offset(0, 2).Value, "0.000")    'gamma_Total 
        ' The FLS block is read with the same offsets as the ULS block, so both must keep the same
        ' row and column layout on the sheet.
        tbF16.Text = Format(wf.Range("ExtFLS").Value, "0.000")   'GBeam Angl FLS 
        tbF18.Text = Format(wf.Range("ExtFLS").Offset(0, 2).Value, "0.000")    'gamma_Total FLS

        'QBeam Angl (Left Hand)
        tbF22.Text = Format(wf.Range("ExtULS").Offset(1, 1).Value, "0.000")   'Main QBeam Angl 
        ' QBeam rows fill columns 1, 3 and 4 of the block, while GBeam rows fill columns 0 and 2,
        ' so the two kinds of row never read the same cell.
        tbF24.Text = Format(wf.Range("ExtULS").Offset(1, 3).Value, "0.000")   'Alternative action gamma_QSelf 
        tbF25.Text = Format(wf.Range("ExtULS").Offset(1, 4).Value, "0.000")    'gamma_Total 
        tbF27.Text = Format(wf.Range("ExtFLS").Offset(1, 1).Value, "0.000")   'Main QBeam Angl 
        tbF29.Text = Format(wf.Range("ExtFLS").Offset(1, 3).Value, "0.000")   'Alternative action gamma_QSelf 
        tbF210.Text = Format(wf.Range("ExtFLS").Offset(1, 4).Value, "0.000")    'gamma_Total 

        ' GBeam Resp (LeftHand)
        tbF31.Text = Format(wf.Range("ExtULS").Offset(2, 0).Value, "0.000")    'Response GBeam
        ' Rows 0 to 2 are always filled and never hidden, whatever their labels hold.
        tbF33.Text = Format(wf.Range("ExtULS").Offset(2, 2).Value, "0.000")    'gamma_SW 
        tbF36.Text = Format(wf.Range("ExtFLS").Offset(2, 0).Value, "0.000")    'Response GBeam FLS
        tbF38.Text = Format(wf.Range("ExtFLS").Offset(2, 2).Value, "0.000")    'gamma_SW  FLS

        'Axial GBEAM Aust (Left Hand)
        If lbF4.Text = "" Then
            ' Only rows 3 to 8 can be hidden. A hidden row's boxes keep their previous text,
            ' because values are written only in the Else branch.
            tbF41.Visible = False
            tbF43.Visible = False
            tbF46.Visible = False
            tbF48.Visible = False
        Else
            tbF41.Visible = True
            tbF43.Visible = True
            tbF46.Visible = True
            tbF48.Visible = True

            ' Row offset 3 matches label lbF4, so the visibility test and the data read refer to
            ' the same sheet row. Every label number pairs with offset row number minus one.
            tbF41.Text = Format(wf.Range("ExtULS").Offset(3, 0).Value, "0.000")    ' Axial GBEAM CosTheta Aust
            tbF43.Text = Format(wf.Range("ExtULS").Offset(3, 2).Value, "0.000")    ' gamma_SW
            tbF46.Text = Format(wf.Range("ExtFLS").Offset(3, 0).Value, "0.000")    ' Axial GBEAM CosTheta Aust FLS
            tbF48.Text = Format(wf.Range("ExtFLS").Offset(3, 2).Value, "0.000")    ' gamma_SW FLS
        End If

        'Axial QBeam Aust (Left Hand)
        If lbF5.Text = "" Then
            tbF52.Visible = False
            tbF54.Visible = False
            tbF55.Visible = False
            tbF57.Visible = False
            tbF59.Visible = False
            tbF510.Visible = False
        Else
            tbF52.Visible = True
            tbF54.Visible = True
            tbF55.Visible = True
            tbF57.Visible = True
            tbF59.Visible = True
            tbF510.Visible = True

            ' Offset row 4 pairs with lbF5, which decides whether these six boxes are shown.
            tbF52.Text = Format(wf.Range("ExtULS").Offset(4, 1).Value, "0.000")    ' Main QBEAM CosTheta Aust
            tbF54.Text = Format(wf.Range("ExtULS").Offset(4, 3).Value, "0.000")    ' gamma_QSelf
            tbF55.Text = Format(wf.Range("ExtULS").Offset(4, 4).Value, "0.000")    ' gamma_Total
            tbF57.Text = Format(wf.Range("ExtFLS").Offset(4, 1).Value, "0.000")    ' Main QBEAM CosTheta Aust FLS
            tbF59.Text = Format(wf.Range("ExtFLS").Offset(4, 3).Value, "0.000")    ' gamma_QSelf FLS
            tbF510.Text = Format(wf.Range("ExtFLS").Offset(4, 4).Value, "0.000")    ' gamma_Total FLS
        End If

        'Temp GBeam Salt (LeftHand)
        If lbF6.Text = "" Then
            tbF61.Visible = False
            tbF63.Visible = False
            tbF66.Visible = False
            tbF68.Visible = False
        Else
            tbF61.Visible = True
            tbF63.Visible = True
            tbF66.Visible = True
            tbF68.Visible = True

            tbF61.Text = Format(wf.Range("ExtULS").Offset(5, 0).Value, "0.000")    'Temp Gbeam response Salt
            tbF63.Text = Format(wf.Range("ExtULS").Offset(5, 2).Value, "0.000")    'gamma_SW
            tbF66.Text = Format(wf.Range("ExtFLS").Offset(5, 0).Value, "0.000")    'Temp Gbeam response Salt
            tbF68.Text = Format(wf.Range("ExtFLS").Offset(5, 2).Value, "0.000")    'gamma_SW
        End If

        'Temp QBeam  Site (LeftHand)
        If lbF7.Text = "" Then
            tbF71.Visible = False
            tbF73.Visible = False
            tbF76.Visible = False
            tbF78.Visible = False
        Else
            tbF71.Visible = True
            tbF73.Visible = True
            tbF76.Visible = True
            tbF78.Visible = True

            tbF71.Text = Format(wf.Range("ExtULS").Offset(6, 0).Value, "0.000")    'Temp Qbeam response Salt 
            tbF73.Text = Format(wf.Range("ExtULS").Offset(6, 2).Value, "0.000")    'gamma_SW
            tbF76.Text = Format(wf.Range("ExtFLS").Offset(6, 0).Value, "0.000")    'Temp Qbeam response Salt 
            tbF78.Text = Format(wf.Range("ExtFLS").Offset(6, 2).Value, "0.000")    'gamma_SW
        End If


        'Uplift GBeam + Qbeam (LeftHand)
        If lbF8.Text = "" Then
            tbF82.Visible = False
            tbF84.Visible = False
            tbF85.Visible = False
            tbF87.Visible = False
            tbF89.Visible = False
            tbF810.Visible = False

        Else
            tbF82.Visible = True
            tbF84.Visible = True
            tbF85.Visible = True
            tbF87.Visible = True
            tbF89.Visible = True
            tbF810.Visible = True

            ' The uplift row 7 is laid out like a QBeam row, filling columns 1, 3 and 4 for both
            ' ULS and FLS across six boxes.
            tbF82.Text = Format(wf.Range("ExtULS").Offset(7, 1).Value, "0.000")   'Main ULS 
            tbF84.Text = Format(wf.Range("ExtULS").Offset(7, 3).Value, "0.000")    'gamma_SW
            tbF85.Text = Format(wf.Range("ExtULS").Offset(7, 4).Value, "0.000")    'gamma_Total
            tbF87.Text = Format(wf.Range("ExtFLS").Offset(7, 1).Value, "0.000")   'Main ULS 
            tbF89.Text = Format(wf.Range("ExtFLS").Offset(7, 3).Value, "0.000")    'gamma_SW
            tbF810.Text = Format(wf.Range("ExtFLS").Offset(7, 4).Value, "0.000")    'gamma_Total FLS
        End If

        'No Uplift GBeam (LeftHand)
        If lbF9.Text = "" Then
            tbF91.Visible = False
            tbF93.Visible = False
            tbF96.Visible = False
            tbF98.Visible = False
        Else
            tbF91.Visible = True
            tbF93.Visible = True
            tbF96.Visible = True
            tbF98.Visible = True

            ' Offset row 8 pairs with lbF9.
            tbF91.Text = Format(wf.Range("ExtULS").Offset(8, 0).Value, "0.000")     ' Gbeam Response
            tbF93.Text = Format(wf.Range("ExtULS").Offset(8, 2).Value, "0.000")     'gamma_SW 
            tbF96.Text = Format(wf.Range("ExtFLS").Offset(8, 0).Value, "0.000")     ' Gbeam Response
            tbF98.Text = Format(wf.Range("ExtFLS").Offset(8, 2).Value, "0.000")     'gamma_SW 
        End If

        '------------------------------
        '  INTERNAL BEAM (left hand)
        '------------------------------
        '******************************************************************************
        'GBeam Angl (leftHand)
        lbG1.Text = wf.Range("IntULS").Offset(0, -2).Value    'Angl
        ' The internal labels use the same layout, two columns left of IntULS, as the external
        ' ones around ExtULS.
        lbG2.Text = wf.Range("IntULS").Offset(1, -2).Value    'Resp
        lbG3.Text = wf.Range("IntULS").Offset(2, -2).Value    'VP
        lbG4.Text = wf.Range("IntULS").Offset(3, -2).Value    'Aust
        lbG5.Text = wf.Range("IntULS").Offset(4, -2).Value    'Salt
        lbG6.Text = wf.Range("IntULS").Offset(5, -2).Value    'Elev
        lbG7.Text = wf.Range("IntULS").Offset(6, -2).Value    'Site
        lbG8.Text = wf.Range("IntULS").Offset(7, -2).Value    'No U ULS
        lbG9.Text = wf.Range("IntULS").Offset(8, -2).Value    'No U ULS

        '------------------------------
        '  INTERNAL BEAM (left hand)
        '------------------------------
        '******************************************************************************
        'GBeam Angl (leftHand)
        tbG11.Text = Format(wf.Range("IntULS").Value, "0.000")   'GBeam Angl
        tbG13.Text = Format(wf.Range("IntULS").Offset(0, 2).Value, "0.000")    'gamma_Total 
        ' IntFLS must mirror IntULS row for row and column for column, just as the external pair
        ' does.
        tbG16.Text = Format(wf.Range("IntFLS").Value, "0.000")   'GBeam Angl FLS 
        tbG18.Text = Format(wf.Range("IntFLS").Offset(0, 2).Value, "0.000")    'gamma_Total FLS

        'QBeam Angl (Left Hand)
        tbG22.Text = Format(wf.Range("IntULS").Offset(1, 1).Value, "0.000")   'Main QBeam Angl 
        tbG24.Text = Format(wf.Range("IntULS").Offset(1, 3).Value, "0.000")   'Alternative action gamma_QSelf 
        tbG25.Text = Format(wf.Range("IntULS").Offset(1, 4).Value, "0.000")    'gamma_Total 
        tbG27.Text = Format(wf.Range("IntFLS").Offset(1, 1).Value, "0.000")   'Main QBeam Angl 
        tbG29.Text = Format(wf.Range("IntFLS").Offset(1, 3).Value, "0.000")   'Alternative action gamma_QSelf 
        tbG210.Text = Format(wf.Range("IntFLS").Offset(1, 4).Value, "0.000")    'gamma_Total 

        ' GBeam Resp (LeftHand)
        tbG31.Text = Format(wf.Range("IntULS").Offset(2, 0).Value, "0.000")    'Response GBeam
        tbG33.Text = Format(wf.Range("IntULS").Offset(2, 2).Value, "0.000")    'gamma_SW 
        tbG36.Text = Format(wf.Range("IntFLS").Offset(2, 0).Value, "0.000")    'Response GBeam FLS
        tbG38.Text = Format(wf.Range("IntFLS").Offset(2, 2).Value, "0.000")    'gamma_SW  FLS

        'Axial GBEAM Aust (Left Hand)
        If lbF4.Text = "" Then
            ' Visibility for the internal beam is keyed on the external labels lbF4 to lbF9, not
            ' on lbG4 to lbG9, so each row shows or hides for both beams together.
            tbG41.Visible = False
            tbG43.Visible = False
            tbG46.Visible = False
            tbG48.Visible = False
        Else
            tbG41.Visible = True
            tbG43.Visible = True
            tbG46.Visible = True
            tbG48.Visible = True

            tbG41.Text = Format(wf.Range("IntULS").Offset(3, 0).Value, "0.000")    ' Axial GBEAM CosTheta Aust
            tbG43.Text = Format(wf.Range("IntULS").Offset(3, 2).Value, "0.000")    ' gamma_SW
            tbG46.Text = Format(wf.Range("IntFLS").Offset(3, 0).Value, "0.000")    ' Axial GBEAM CosTheta Aust FLS
            tbG48.Text = Format(wf.Range("IntFLS").Offset(3, 2).Value, "0.000")    ' gamma_SW FLS
        End If

        'Axial QBeam Aust (Left Hand)
        If lbF5.Text = "" Then
            tbG52.Visible = False
            tbG54.Visible = False
            tbG55.Visible = False
            tbG57.Visible = False
            tbG59.Visible = False
            tbG510.Visible = False
        Else
            tbG52.Visible = True
            tbG54.Visible = True
            tbG55.Visible = True
            tbG57.Visible = True
            tbG59.Visible = True
            tbG510.Visible = True

            tbG52.Text = Format(wf.Range("IntULS").Offset(4, 1).Value, "0.000")    ' Main QBEAM CosTheta Aust
            tbG54.Text = Format(wf.Range("IntULS").Offset(4, 3).Value, "0.000")    ' gamma_QSelf
            tbG55.Text = Format(wf.Range("IntULS").Offset(4, 4).Value, "0.000")    ' gamma_Total
            tbG57.Text = Format(wf.Range("IntFLS").Offset(4, 1).Value, "0.000")    ' Main QBEAM CosTheta Aust FLS
            tbG59.Text = Format(wf.Range("IntFLS").Offset(4, 3).Value, "0.000")    ' gamma_QSelf FLS
            tbG510.Text = Format(wf.Range("IntFLS").Offset(4, 4).Value, "0.000")    ' gamma_Total FLS
        End If

        'Temp GBeam Salt (LeftHand)
        If lbF6.Text = "" Then
            tbG61.Visible = False
            tbG63.Visible = False
            tbG66.Visible = False
            tbG68.Visible = False
        Else
            tbG61.Visible = True
            tbG63.Visible = True
            tbG66.Visible = True
            tbG68.Visible = True

            tbG61.Text = Format(wf.Range("IntULS").Offset(5, 0).Value, "0.000")    'Temp Gbeam response Salt
            tbG63.Text = Format(wf.Range("IntULS").Offset(5, 2).Value, "0.000")    'gamma_SW
            tbG66.Text = Format(wf.Range("IntFLS").Offset(5, 0).Value, "0.000")    'Temp Gbeam response Salt
            tbG68.Text = Format(wf.Range("IntFLS").Offset(5, 2).Value, "0.000")    'gamma_SW
        End If

        'Temp QBeam  Site (LeftHand)
        If lbF7.Text = "" Then
            tbG71.Visible = False
            tbG73.Visible = False
            tbG76.Visible = False
            tbG78.Visible = False
        Else
            tbG71.Visible = True
            tbG73.Visible = True
            tbG76.Visible = True
            tbG78.Visible = True

            tbG71.Text = Format(wf.Range("IntULS").Offset(6, 0).Value, "0.000")    'Temp Qbeam response Salt 
            tbG73.Text = Format(wf.Range("IntULS").Offset(6, 2).Value, "0.000")    'gamma_SW
            tbG76.Text = Format(wf.Range("IntFLS").Offset(6, 0).Value, "0.000")    'Temp Qbeam response Salt 
            tbG78.Text = Format(wf.Range("IntFLS").Offset(6, 2).Value, "0.000")    'gamma_SW
        End If


        'Uplift GBeam + Qbeam (LeftHand)
        If lbF8.Text = "" Then
            ' The uplift boxes for the internal beam also follow lbF8, so they match the external
            ' beam's uplift row.
            tbG82.Visible = False
            tbG84.Visible = False
            tbG85.Visible = False
            tbG87.Visible = False
            tbG89.Visible = False
            tbG810.Visible = False

        Else
            tbG82.Visible = True
            tbG84.Visible = True
            tbG85.Visible = True
            tbG87.Visible = True
            tbG89.Visible = True
            tbG810.Visible = True

            tbG82.Text = Format(wf.Range("IntULS").Offset(7, 1).Value, "0.000")   'Main ULS 
            tbG84.Text = Format(wf.Range("IntULS").Offset(7, 3).Value, "0.000")    'gamma_SW
            tbG85.Text = Format(wf.Range("IntULS").Offset(7, 4).Value, "0.000")    'gamma_Total
            tbG87.Text = Format(wf.Range("IntFLS").Offset(7, 1).Value, "0.000")   'Main ULS 
            tbG89.Text = Format(wf.Range("IntFLS").Offset(7, 3).Value, "0.000")    'gamma_SW
            tbG810.Text = Format(wf.Range("IntFLS").Offset(7, 4).Value, "0.000")    'gamma_Total FLS
        End If

        'No Uplift GBeam (LeftHand)
        If lbF9.Text = "" Then
            tbG91.Visible = False
            tbG93.Visible = False
            tbG96.Visible = False
            tbG98.Visible = False
        Else
            tbG91.Visible = True
            tbG93.Visible = True
            tbG96.Visible = True
            tbG98.Visible = True

            tbG91.Text = Format(wf.Range("IntULS").Offset(8, 0).Value, "0.000")     ' Gbeam Response
            tbG93.Text = Format(wf.Range("IntULS").Offset(8, 2).Value, "0.000")     'gamma_SW 
            tbG96.Text = Format(wf.Range("IntFLS").Offset(8, 0).Value, "0.000")     ' Gbeam Response
            tbG98.Text = Format(wf.Range("IntFLS").Offset(8, 2).Value, "0.000")     'gamma_SW 
        End If
    End Sub
End Class
