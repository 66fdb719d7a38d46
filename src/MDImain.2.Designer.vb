Partial Class MDImain
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuHelpUpdt1EveryTime As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpUpdt2Daily As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpUpdt3Weekly As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpUpdt4Never As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents mnuHelpIndex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupRefs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportCubeResNoLttrHead As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportCubeResCustom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tssepSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbMoveBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbMoveNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents tslblReason As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstxtReason As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbReason As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuCubeCrushDiary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCubeApprove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCubeViewRejected As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCubeViewPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImportPrices As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileImportClients As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MsgToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tslblPosition As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tslblTellTale As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCubeSearchCubes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbFaxButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEmailButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuReportCubeDiaryTodayExt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportCubeDiaryExtSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupProjects As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupPricing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsInvoicing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewResetColumnWidths As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsInvPrinter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTestsSieveAnalysis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTestsMechAnalysis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTestsHydroAnalysis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTestsAtterberg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTestsMod As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTestsCBR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTestsUCS As System.Windows.Forms.ToolStripMenuItem


End Class
