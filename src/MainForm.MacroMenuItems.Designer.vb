Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents LastReturnCodeERRORToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DescriptionOfLastErrorSERRORToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DirectoryWhereKiXtartStartedKIXSTARTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionOfKiXtartKIXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KXRPCServerBeingUsedRSERVERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IfKiXtartIsRunDuringTheLogonSequenceLOGONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddressOfTheNetworkAdapterADDRESSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPAddressIPADDRESSxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TCPIPHostNameHOSTNAMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComputerNameWKSTAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CPUNameCPUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CPUSpeedMHZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CSDInformationCSDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DomainComputerBelongsToDOMAINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionOfNetworkSoftwareLMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsNTVersionDOSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OperatingSystemINWINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OSBuildNumberBUILDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OSSuitePRODUCTSUITEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OSTypePRODUCTTYPEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OSLanguageSYSLANGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameOfSiteInWhichSystemResidesSITEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentTimeTIMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentDateDATEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentYearYEARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentMillisecondsMSECSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DayOfTheWeekDAYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DayOfTheMonthMDAYNOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DaysSinceSundayWDAYNOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DaysSinceJanuary1stYDAYNOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameOfTheMonthMONTHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonthsSinceJanuaryMONTHNOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
