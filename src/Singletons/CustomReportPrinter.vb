' Builds a DevExpress report print tool for one report and switches on optional behaviour from
' stored settings while constructing it. After the base constructor runs, the report and the
' tool's printing system are kept in fields, and then four separate setting checks run. Each check
' that yields True calls its own ApplyOption method, in the order 2, 1, 3, 4.
Imports DevExpress.XtraReports.UI

Namespace Singletons
    Partial Public NotInheritable Class CustomReportPrinter
        Inherits ReportPrintTool

        ''' <summary>
        ''' Printing system of this tool, fetched once in the constructor.
        ''' </summary>
        Private ps As DevExpress.XtraPrinting.PrintingSystemBase
        Private rpt As XtraReport

        Public Sub New(ByVal report As XtraReport)
            MyBase.New(report)
            Me.rpt = report
            ' Must come after MyBase.New, which sets up the tool whose printing system is read
            ' here.
            Me.ps = ReportTools.GetPrintingSystem(Me)
            ' Each check reads one setting with its own key, a shared second string and an empty
            ' default, and CompareValues turns that setting into the branch condition.
            If TextComparison.CompareValues(StandardModuleOne.ReadSetting(SecondaryResource.GetString2(460850), SecondaryResource.GetString2(176847), "", PrimaryResource.GetValue(178372), PrimaryResource.GetConstant(178380) <> 0), PrimaryResource.GetConstant(178384) <> 0, PrimaryResource.GetConstant(178388) <> 0) Then
                Me.ApplyOption2()
            End If
            If TextComparison.CompareValues(StandardModuleOne.ReadSetting(SecondaryResource.GetString2(460911), SecondaryResource.GetString2(176847), "", PrimaryResource.GetValue(178392), PrimaryResource.GetConstant(178400) <> 0), PrimaryResource.GetConstant(178404) <> 0, PrimaryResource.GetConstant(178408) <> 0) Then
                Me.ApplyOption1()
            End If
            If TextComparison.CompareValues(StandardModuleOne.ReadSetting(SecondaryResource.GetString2(460968), SecondaryResource.GetString2(176847), "", PrimaryResource.GetValue(178412), PrimaryResource.GetConstant(178420) <> 0), PrimaryResource.GetConstant(178424) <> 0, PrimaryResource.GetConstant(178428) <> 0) Then
                Me.ApplyOption3()
            End If
            If TextComparison.CompareValues(StandardModuleOne.ReadSetting(SecondaryResource.GetString2(461025), SecondaryResource.GetString2(176847), "", PrimaryResource.GetValue(178432), PrimaryResource.GetConstant(178440) <> 0), PrimaryResource.GetConstant(178444) <> 0, PrimaryResource.GetConstant(178448) <> 0) Then
                Me.ApplyOption4()
            End If
        End Sub

        Private Sub ApplyOption1()
        End Sub

        Private Sub ApplyOption2()
        End Sub

        Private Sub ApplyOption3()
        End Sub

        Private Sub ApplyOption4()
        End Sub

    End Class
End Namespace
