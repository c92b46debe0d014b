Namespace Singletons
' The types of AppGlobals' shared windows and services that no file of the program holds. The
' program only keeps references to them (AppGlobals, WaitDialogHolder, ShipmentGuideForm) and
' calls none of their members, so they have none.

Public Class MainRibbonForm4
End Class

Public Class MainRibbonForm5
End Class

Public Class PayrollForm2
End Class

Public Class PrintPreviewForm
End Class

Public Class GuideListForm
End Class

Public Class WaitDialog
End Class

Public Class PrinterServiceType
End Class

Public Class PlateRecognizer
End Class

''' <summary>
''' The currencies' information (AppGlobals.MultiMonedaInfo), created when AppGlobals starts.
''' </summary>
Public Class CurrencyInfo
End Class
End Namespace
