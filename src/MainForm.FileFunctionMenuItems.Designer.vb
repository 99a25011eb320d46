Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogoffUserLOGOFFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupEventLogBACKUPEVENTLOGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearEventLogCLEAREVENTLOGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogAEventLOGEVENTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveCursorToACertainPositionATToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetListOfFilesInADirectoryDIRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckIfAFileExistsEXISTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiskSpaceAvailableGETDISKSPACEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttributesOfAFileGETFILEATTRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetAttributesOnAFileSETFILEATTRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SizeOfAFileGETFILESIZEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionOfAFileGETFILEVERSIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadALineFromAFileREADLINEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteALineToAFileWRITELINEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShutdownComputerSHUTDOWNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrawABoxBOXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenAFileOPENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAFileCLOSEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
