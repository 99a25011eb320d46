Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents DisplayDebugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommandsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FunctionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MacrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertWizardsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TodaysDateTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextFromAFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessageBoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DriveMappingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoginBannerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScriptHeaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistryAccessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusStriponFormMain As System.Windows.Forms.StatusStrip
    Friend WithEvents FileName As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CapsLockIndicator As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents NumberLockIndicator As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents OverwriteIndicator As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CurrentDate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FileStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ScriptRichTextBox As Kixtarter.ScriptEditorRichTextBox
    Friend WithEvents myLineNumberingLabel As System.Windows.Forms.Label

    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FindToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents RecentFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogonAndSessionInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentDirectoryCURDIRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomeDirectoryHOMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ServerAndShareNameOfHomeDirectorySHAREToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LongNameOfHomeDirectoryLONGHOMENAMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KiXtartInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComputerInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimeAndDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentUserInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CarriageReturnAndLineFeedCRLFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumberOfActiveRASConnectionsRASToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogonDomainLDOMAINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogonServerLSERVERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentPasswordAgePWAGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaximumPasswordAgeMAXPWAGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentProcessIsRunningOnTheWOW64SubsystemWOW64ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
