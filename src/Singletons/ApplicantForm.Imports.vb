Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraLayout.Utils
Imports System.Data.SqlClient
Imports DevExpress.XtraScheduler
Imports System.Windows.Forms

Imports DPUruNet

Imports DevExpress.XtraReports.UI
Imports diCrSysPKINet
Imports GdPicture14

Imports FaceSDK.NET

Namespace Singletons
Partial Public NotInheritable Class ApplicantForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
End Namespace
