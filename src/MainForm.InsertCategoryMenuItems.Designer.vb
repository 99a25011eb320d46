Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents MillisecondsSinceSystemStartedTICKSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullNameFULLNAMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectedLanguageUSERLANGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecurityIDSIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsUserIDWUSERIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsNTUserIDUSERIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrimaryGroupPRIMARYGROUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrivilegeLevelPRIVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommentCOMMENTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileSystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserInputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VariablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramExecutionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnvironmentalVariablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StringAndNumberManipulationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KiXtartExecutionAndDisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileAndDirectoryInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsAndPCManipulationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsEventLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateCookieCOOKIE1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateObjectCREATEOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetObjectGETOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImmediateIFIIFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListGroupsUserBelongsToENUMGROUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayAFileDISPLAYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunACommandAndContinueRUNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunACommandAndWaitSHELLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayMusicPLAYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SynchronizeSystemClockSETTIMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LargeTextBIGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearScreenCLSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeTextColorCOLORToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmallTextSMALLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
