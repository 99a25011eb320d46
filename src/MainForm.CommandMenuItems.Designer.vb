Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ConnectToShareUSEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemBeepBEEPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeDirectoryCDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyAFileCOPYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteAFileDELToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MakeADirectoryMDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveAFileMOVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveADirectoryRDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeDriveGOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetACharacterFromTheKeyboardGETToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetALineOfCharactersGETSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlushKeyboardBufferFLUSHKBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeclareAVariableDIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeclareAGlobalVariableGLOBALToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedimensionAVariableREDIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnableOrDisableDebugModeDEBUGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoUntilLoopDOUNTILToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunAnotherScriptCALLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitTheCurrentScriptEXITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExecuteASubprocedureGOSUBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForEachLoopFOREACHNEXTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForNextLoopFORNEXTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FunctionProcedureFUNCTIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JumpToASubprocedureGOTOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReturnToCallingStatementRETURNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HaltScriptExecutionSLEEPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectStatementSELECTCASEENDSELECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoWhileLoopWHILELOOPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitKiXtartQUITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForCurrentUserSETToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForKiXtartScriptSETLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForLocalComputerSETMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
