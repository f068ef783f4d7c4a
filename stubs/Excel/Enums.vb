' A stand-in for Excel written for BRIDGframe from its callers in src/; it is not Excel's interop.
' The enumerations src/ uses, with Excel's values.

Public Enum XlSheetVisibility
    xlSheetVisible = -1
    xlSheetHidden = 0
End Enum

Public Enum XlPageOrientation
    xlPortrait = 1
    xlLandscape = 2
End Enum

Public Enum XlReferenceStyle
    xlA1 = 1
End Enum
