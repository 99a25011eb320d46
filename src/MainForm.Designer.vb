Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TimerForStatusBar As System.Windows.Forms.Timer
    Friend WithEvents ToolbarOnMainForm As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FindToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UndoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RedoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IndentToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OutdentToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CommentToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UncommentToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LineColumnToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents GoToLineNumberToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ContextMenuStripForRichTextBox As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuUndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenuCutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuCopyAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuHTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStraightHTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuSingleCelledTableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuPlainTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuPasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenuSelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTiponMainForm As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStriponMainForm As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportFileAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextFormatrtfToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebPagehtmhtmlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeFavoritesDirectoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TimerForStatusBar = New System.Windows.Forms.Timer(Me.components)
        Me.ToolbarOnMainForm = New System.Windows.Forms.ToolStrip()
        Me.ContextMenuStripForRichTextBox = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolTiponMainForm = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStriponMainForm = New System.Windows.Forms.MenuStrip()
        Me.StatusStriponFormMain = New System.Windows.Forms.StatusStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ScriptRichTextBox = New Kixtarter.ScriptEditorRichTextBox()
        Me.myLineNumberingLabel = New System.Windows.Forms.Label()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecentFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeFavoritesDirectoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportFileAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RichTextFormatrtfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebPagehtmhtmlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StraightHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SingleCelledTableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlainTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindNextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReplaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.GoToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManualRecolorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.IndentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutdentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.CommentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UncommentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DebugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunScriptNormallyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunScriptInDebugModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PretokenizeScriptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.KiXtartRunOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshGroupMembershipInfoCachefToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvisibleModeiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PretokenizeOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PromptForAPassworduToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.DisplayDebugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommandsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LargeTextBIGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearScreenCLSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeTextColorCOLORToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmallTextSMALLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileSystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeDirectoryCDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyAFileCOPYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteAFileDELToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MakeADirectoryMDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveAFileMOVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveADirectoryRDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeDriveGOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetACharacterFromTheKeyboardGETToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetALineOfCharactersGETSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlushKeyboardBufferFLUSHKBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VariablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeclareAVariableDIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeclareAGlobalVariableGLOBALToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedimensionAVariableREDIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramExecutionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableOrDisableDebugModeDEBUGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoUntilLoopDOUNTILToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunAnotherScriptCALLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitTheCurrentScriptEXITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExecuteASubprocedureGOSUBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForEachLoopFOREACHNEXTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForNextLoopFORNEXTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FunctionProcedureFUNCTIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JumpToASubprocedureGOTOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReturnToCallingStatementRETURNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HaltScriptExecutionSLEEPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectStatementSELECTCASEENDSELECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoWhileLoopWHILELOOPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitKiXtartQUITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvironmentalVariablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForCurrentUserSETToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForKiXtartScriptSETLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForLocalComputerSETMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateCookieCOOKIE1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayAFileDISPLAYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunACommandAndContinueRUNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunACommandAndWaitSHELLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlayMusicPLAYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SynchronizeSystemClockSETTIMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectToShareUSEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemBeepBEEPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FunctionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CallFunctionOLECALLFUNCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CallProcedureOLECALLPROCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateObjectOLECREATEOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnumerateObjectOLEENUMOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetObjectOLEGETOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetPropertyOLEGETPROPERTYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetSubObjectOLEGETSUBOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PutPropertyOLEPUTPROPERTYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReleaseObjectOLERELEASEOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddKeyADDKEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveKeySAVEKEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteKeyDELKEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteValueDELVALUEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteKeyAndSubkeysDELTREEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnumerateKeyENUMKEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetKeyNameENUMVALUEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckIfKeyExistsEXISTKEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckIfKeyExistsKEYEXISTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadHiveLOADHIVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnloadHiveUNLOADHIVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadKeyLOADKEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadTypeREADTYPEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadValueREADVALUEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteValueWRITEVALUEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StringAndNumberManipulationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnExpressionToDoubleCDBLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnExpressionToIntegerCINTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnExpressionToStringCSTRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AStringToLowercaseLCASEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AStringToUppercaseUCASEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADecimalToHexadecimalDECTOHEXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AFractionToIntegerRoundedUpFIXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AFractionToIntegerRoundedDownINTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StringsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitAStringIntoAArraySPLITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ASCIICodeOfACharacterASCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JoinStringsInArrayJOINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LengthOfAStringLENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CharactersFromLeftOfStringLEFTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CharactersFromRightOfStringRIGHTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StripLeadingSpacesFromStringLTRIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StripTrailingSpacesFromStringRTRIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValueOfAStringVALToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetPartOfAStringSUBSTRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindAStringINSTRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindAStringInReverseINSTRREVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbsoluteValueOfANumberABSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RoundANumberToXDecimalPlacesROUNDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReturnARandomNumberRNDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReturnASeededRandomNumberSRNDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormatANumberFORMATNUMBERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertASpecialCharacterCHRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchAnArrayForAnExpressionASCANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetNumericTypeOfVariableVARTYPEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KiXtartExecutionAndDisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveCursorToACertainPositionATToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrawABoxBOXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForKeyboardInputKBHITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayAMessageBoxMESSAGEBOXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetKiXtartOptionsSETOPTIONSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileAndDirectoryInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenAFileOPENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAFileCLOSEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetListOfFilesInADirectoryDIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckIfAFileExistsEXISTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiskSpaceAvailableGETDISKSPACEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttributesOfAFileGETFILEATTRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetAttributesOnAFileSETFILEATTRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SizeOfAFileGETFILESIZEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionOfAFileGETFILEVERSIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadALineFromAFileREADLINEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteALineToAFileWRITELINEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsAndPCManipulationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetWallpaperSETWALLPAPERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoffUserLOGOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShutdownComputerSHUTDOWNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsEventLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupEventLogBACKUPEVENTLOGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearEventLogCLEAREVENTLOGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogAEventLOGEVENTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateObjectCREATEOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetObjectGETOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImmediateIFIIFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListGroupsUserBelongsToENUMGROUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MacrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogonAndSessionInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentDirectoryCURDIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HomeDirectoryHOMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServerAndShareNameOfHomeDirectorySHAREToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LongNameOfHomeDirectoryLONGHOMENAMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogonDomainLDOMAINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogonServerLSERVERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentPasswordAgePWAGEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaximumPasswordAgeMAXPWAGEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentProcessIsRunningOnTheWOW64SubsystemWOW64ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KiXtartInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastReturnCodeERRORToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DescriptionOfLastErrorSERRORToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DirectoryWhereKiXtartStartedKIXSTARTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionOfKiXtartKIXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KXRPCServerBeingUsedRSERVERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IfKiXtartIsRunDuringTheLogonSequenceLOGONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComputerInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddressOfTheNetworkAdapterADDRESSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IPAddressIPADDRESSxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TCPIPHostNameHOSTNAMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComputerNameWKSTAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CPUNameCPUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CPUSpeedMHZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CSDInformationCSDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DomainComputerBelongsToDOMAINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionOfNetworkSoftwareLMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsNTVersionDOSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OperatingSystemINWINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OSBuildNumberBUILDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OSSuitePRODUCTSUITEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OSTypePRODUCTTYPEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OSLanguageSYSLANGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NameOfSiteInWhichSystemResidesSITEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimeAndDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentTimeTIMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentDateDATEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentYearYEARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentMillisecondsMSECSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DayOfTheWeekDAYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DayOfTheMonthMDAYNOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DaysSinceSundayWDAYNOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DaysSinceJanuary1stYDAYNOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NameOfTheMonthMONTHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonthsSinceJanuaryMONTHNOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MillisecondsSinceSystemStartedTICKSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentUserInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullNameFULLNAMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectedLanguageUSERLANGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecurityIDSIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsUserIDWUSERIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsNTUserIDUSERIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrimaryGroupPRIMARYGROUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrivilegeLevelPRIVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommentCOMMENTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CarriageReturnAndLineFeedCRLFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumberOfActiveRASConnectionsRASToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertWizardsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessageBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DriveMappingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginBannerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ScriptHeaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistryAccessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.TodaysDateTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextFromAFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearMRUListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayLineNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WordWrapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TipOfTheDayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.SubmitBugOrFeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MakeADonationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutKixtarterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuUndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContextMenuCutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuCopyAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStraightHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuSingleCelledTableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuPlainTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuPasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContextMenuSelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FindToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.UndoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.RedoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.IndentToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OutdentToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CommentToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.UncommentToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LineColumnToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.GoToLineNumberToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.FindToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FileName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CapsLockIndicator = New System.Windows.Forms.ToolStripStatusLabel()
        Me.NumberLockIndicator = New System.Windows.Forms.ToolStripStatusLabel()
        Me.OverwriteIndicator = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CurrentDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FileStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStriponMainForm.SuspendLayout()
        Me.ToolbarOnMainForm.SuspendLayout()
        Me.StatusStriponFormMain.SuspendLayout()
        Me.ContextMenuStripForRichTextBox.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStriponMainForm
        '
        Me.MenuStriponMainForm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.FormatToolStripMenuItem, Me.DebugToolStripMenuItem, Me.InsertToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStriponMainForm.Location = New System.Drawing.Point(0, 0)
        Me.MenuStriponMainForm.Name = "MenuStriponMainForm"
        Me.MenuStriponMainForm.Size = New System.Drawing.Size(792, 24)
        Me.MenuStriponMainForm.TabIndex = 0
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.RecentFilesToolStripMenuItem, Me.FavoritesToolStripMenuItem, Me.CloseToolStripMenuItem, Me.PropertiesToolStripMenuItem, Me.ToolStripSeparator8, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ExportFileAsToolStripMenuItem, Me.ToolStripSeparator10, Me.PrintToolStripMenuItem, Me.ToolStripSeparator11, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarNew
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarOpen
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Text = "&Open..."
        '
        'RecentFilesToolStripMenuItem
        '
        Me.RecentFilesToolStripMenuItem.Name = "RecentFilesToolStripMenuItem"
        Me.RecentFilesToolStripMenuItem.Text = "&Recent Files"
        '
        'FavoritesToolStripMenuItem
        '
        Me.FavoritesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeFavoritesDirectoryToolStripMenuItem, Me.ToolStripSeparator12})
        Me.FavoritesToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconFavorites
        Me.FavoritesToolStripMenuItem.Name = "FavoritesToolStripMenuItem"
        Me.FavoritesToolStripMenuItem.Text = "F&avorites"
        '
        'ChangeFavoritesDirectoryToolStripMenuItem
        '
        Me.ChangeFavoritesDirectoryToolStripMenuItem.Name = "ChangeFavoritesDirectoryToolStripMenuItem"
        Me.ChangeFavoritesDirectoryToolStripMenuItem.Text = "Change Favorites Directory..."
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Text = "&Close"
        '
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        Me.PropertiesToolStripMenuItem.Text = "P&roperties..."
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarSave
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Text = "Save &As..."
        '
        'ExportFileAsToolStripMenuItem
        '
        Me.ExportFileAsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RichTextFormatrtfToolStripMenuItem, Me.WebPagehtmhtmlToolStripMenuItem})
        Me.ExportFileAsToolStripMenuItem.Name = "ExportFileAsToolStripMenuItem"
        Me.ExportFileAsToolStripMenuItem.Text = "&Export File As"
        '
        'RichTextFormatrtfToolStripMenuItem
        '
        Me.RichTextFormatrtfToolStripMenuItem.Name = "RichTextFormatrtfToolStripMenuItem"
        Me.RichTextFormatrtfToolStripMenuItem.Text = "Rich Text Format (*.rtf)..."
        '
        'WebPagehtmhtmlToolStripMenuItem
        '
        Me.WebPagehtmhtmlToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconExportHTML
        Me.WebPagehtmhtmlToolStripMenuItem.Name = "WebPagehtmhtmlToolStripMenuItem"
        Me.WebPagehtmhtmlToolStripMenuItem.Text = "Web Page (*.htm;*.html)..."
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconPrint
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Text = "&Print..."
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator9, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.CopyAsToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ClearToolStripMenuItem, Me.SelectAllToolStripMenuItem, Me.ToolStripSeparator16, Me.FindToolStripMenuItem, Me.FindNextToolStripMenuItem, Me.ReplaceToolStripMenuItem, Me.ToolStripSeparator17, Me.GoToToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarUndo
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarRedo
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarCut
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarCopy
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'CopyAsToolStripMenuItem
        '
        Me.CopyAsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HTMLToolStripMenuItem, Me.PlainTextToolStripMenuItem})
        Me.CopyAsToolStripMenuItem.Name = "CopyAsToolStripMenuItem"
        Me.CopyAsToolStripMenuItem.Text = "Copy &As"
        '
        'HTMLToolStripMenuItem
        '
        Me.HTMLToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StraightHTMLToolStripMenuItem, Me.SingleCelledTableToolStripMenuItem})
        Me.HTMLToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconHTML
        Me.HTMLToolStripMenuItem.Name = "HTMLToolStripMenuItem"
        Me.HTMLToolStripMenuItem.Text = "&HTML"
        '
        'StraightHTMLToolStripMenuItem
        '
        Me.StraightHTMLToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconHTML
        Me.StraightHTMLToolStripMenuItem.Name = "StraightHTMLToolStripMenuItem"
        Me.StraightHTMLToolStripMenuItem.Text = "&Straight HTML"
        '
        'SingleCelledTableToolStripMenuItem
        '
        Me.SingleCelledTableToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconHTMLinTable
        Me.SingleCelledTableToolStripMenuItem.Name = "SingleCelledTableToolStripMenuItem"
        Me.SingleCelledTableToolStripMenuItem.Text = "Single &Celled Table"
        '
        'PlainTextToolStripMenuItem
        '
        Me.PlainTextToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconPlainText
        Me.PlainTextToolStripMenuItem.Name = "PlainTextToolStripMenuItem"
        Me.PlainTextToolStripMenuItem.Text = "&Plain Text"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarPaste
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconClear
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.Text = "C&lear"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        '
        'FindToolStripMenuItem
        '
        Me.FindToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarFind
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FindToolStripMenuItem.Text = "&Find..."
        '
        'FindNextToolStripMenuItem
        '
        Me.FindNextToolStripMenuItem.Name = "FindNextToolStripMenuItem"
        Me.FindNextToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.FindNextToolStripMenuItem.Text = "Find &Next"
        '
        'ReplaceToolStripMenuItem
        '
        Me.ReplaceToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconReplace
        Me.ReplaceToolStripMenuItem.Name = "ReplaceToolStripMenuItem"
        Me.ReplaceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.ReplaceToolStripMenuItem.Text = "R&eplace..."
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        '
        'GoToToolStripMenuItem
        '
        Me.GoToToolStripMenuItem.Name = "GoToToolStripMenuItem"
        Me.GoToToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.GoToToolStripMenuItem.Text = "&Go To..."
        '
        'FormatToolStripMenuItem
        '
        Me.FormatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManualRecolorToolStripMenuItem, Me.ToolStripSeparator18, Me.IndentToolStripMenuItem, Me.OutdentToolStripMenuItem, Me.ToolStripSeparator19, Me.CommentToolStripMenuItem, Me.UncommentToolStripMenuItem})
        Me.FormatToolStripMenuItem.Name = "FormatToolStripMenuItem"
        Me.FormatToolStripMenuItem.Text = "F&ormat"
        '
        'ManualRecolorToolStripMenuItem
        '
        Me.ManualRecolorToolStripMenuItem.Name = "ManualRecolorToolStripMenuItem"
        Me.ManualRecolorToolStripMenuItem.Text = "&Manual Recolor"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        '
        'IndentToolStripMenuItem
        '
        Me.IndentToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarIndent
        Me.IndentToolStripMenuItem.Name = "IndentToolStripMenuItem"
        Me.IndentToolStripMenuItem.Text = "&Indent"
        '
        'OutdentToolStripMenuItem
        '
        Me.OutdentToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarOutdent
        Me.OutdentToolStripMenuItem.Name = "OutdentToolStripMenuItem"
        Me.OutdentToolStripMenuItem.Text = "&Outdent"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        '
        'CommentToolStripMenuItem
        '
        Me.CommentToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarComment
        Me.CommentToolStripMenuItem.Name = "CommentToolStripMenuItem"
        Me.CommentToolStripMenuItem.Text = "&Comment"
        '
        'UncommentToolStripMenuItem
        '
        Me.UncommentToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarUncomment
        Me.UncommentToolStripMenuItem.Name = "UncommentToolStripMenuItem"
        Me.UncommentToolStripMenuItem.Text = "&Uncomment"
        '
        'DebugToolStripMenuItem
        '
        Me.DebugToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunScriptNormallyToolStripMenuItem, Me.RunScriptInDebugModeToolStripMenuItem, Me.PretokenizeScriptToolStripMenuItem, Me.ToolStripSeparator20, Me.KiXtartRunOptionsToolStripMenuItem, Me.PretokenizeOptionsToolStripMenuItem, Me.ToolStripSeparator21, Me.DisplayDebugToolStripMenuItem})
        Me.DebugToolStripMenuItem.Name = "DebugToolStripMenuItem"
        Me.DebugToolStripMenuItem.Text = "&Debug"
        '
        'RunScriptNormallyToolStripMenuItem
        '
        Me.RunScriptNormallyToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconRun
        Me.RunScriptNormallyToolStripMenuItem.Name = "RunScriptNormallyToolStripMenuItem"
        Me.RunScriptNormallyToolStripMenuItem.Text = "Run Script &Normally"
        '
        'RunScriptInDebugModeToolStripMenuItem
        '
        Me.RunScriptInDebugModeToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconRunDebug
        Me.RunScriptInDebugModeToolStripMenuItem.Name = "RunScriptInDebugModeToolStripMenuItem"
        Me.RunScriptInDebugModeToolStripMenuItem.Text = "Run Script In &Debug Mode"
        '
        'PretokenizeScriptToolStripMenuItem
        '
        Me.PretokenizeScriptToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconPretokenize
        Me.PretokenizeScriptToolStripMenuItem.Name = "PretokenizeScriptToolStripMenuItem"
        Me.PretokenizeScriptToolStripMenuItem.Text = "&Pretokenize Script"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        '
        'KiXtartRunOptionsToolStripMenuItem
        '
        Me.KiXtartRunOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshGroupMembershipInfoCachefToolStripMenuItem, Me.InvisibleModeiToolStripMenuItem})
        Me.KiXtartRunOptionsToolStripMenuItem.Name = "KiXtartRunOptionsToolStripMenuItem"
        Me.KiXtartRunOptionsToolStripMenuItem.Text = "KiXtart &Run Options"
        '
        'RefreshGroupMembershipInfoCachefToolStripMenuItem
        '
        Me.RefreshGroupMembershipInfoCachefToolStripMenuItem.Name = "RefreshGroupMembershipInfoCachefToolStripMenuItem"
        Me.RefreshGroupMembershipInfoCachefToolStripMenuItem.Text = "Refresh Group Membership Info Cache (-f)"
        '
        'InvisibleModeiToolStripMenuItem
        '
        Me.InvisibleModeiToolStripMenuItem.Name = "InvisibleModeiToolStripMenuItem"
        Me.InvisibleModeiToolStripMenuItem.Text = "Invisible Mode (-i)"
        '
        'PretokenizeOptionsToolStripMenuItem
        '
        Me.PretokenizeOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PromptForAPassworduToolStripMenuItem})
        Me.PretokenizeOptionsToolStripMenuItem.Name = "PretokenizeOptionsToolStripMenuItem"
        Me.PretokenizeOptionsToolStripMenuItem.Text = "Pretokenize &Options"
        '
        'PromptForAPassworduToolStripMenuItem
        '
        Me.PromptForAPassworduToolStripMenuItem.Name = "PromptForAPassworduToolStripMenuItem"
        Me.PromptForAPassworduToolStripMenuItem.Text = "Prompt For A Password (-u)"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        '
        'DisplayDebugToolStripMenuItem
        '
        Me.DisplayDebugToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconShowDebug
        Me.DisplayDebugToolStripMenuItem.Name = "DisplayDebugToolStripMenuItem"
        Me.DisplayDebugToolStripMenuItem.Text = "Display Debu&g"
        '
        'InsertToolStripMenuItem
        '
        Me.InsertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CommandsToolStripMenuItem, Me.FunctionsToolStripMenuItem, Me.MacrosToolStripMenuItem, Me.InsertWizardsToolStripMenuItem, Me.ToolStripSeparator22, Me.TodaysDateTimeToolStripMenuItem, Me.TextFromAFileToolStripMenuItem})
        Me.InsertToolStripMenuItem.Name = "InsertToolStripMenuItem"
        Me.InsertToolStripMenuItem.Text = "&Insert"
        '
        'CommandsToolStripMenuItem
        '
        Me.CommandsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DisplayToolStripMenuItem, Me.FileSystemToolStripMenuItem, Me.UserInputToolStripMenuItem, Me.VariablesToolStripMenuItem, Me.ProgramExecutionToolStripMenuItem, Me.EnvironmentalVariablesToolStripMenuItem, Me.CreateCookieCOOKIE1ToolStripMenuItem, Me.DisplayAFileDISPLAYToolStripMenuItem, Me.RunACommandAndContinueRUNToolStripMenuItem, Me.RunACommandAndWaitSHELLToolStripMenuItem, Me.PlayMusicPLAYToolStripMenuItem, Me.SynchronizeSystemClockSETTIMEToolStripMenuItem, Me.ConnectToShareUSEToolStripMenuItem, Me.SystemBeepBEEPToolStripMenuItem})
        Me.CommandsToolStripMenuItem.Name = "CommandsToolStripMenuItem"
        Me.CommandsToolStripMenuItem.Text = "&Commands"
        '
        'DisplayToolStripMenuItem
        '
        Me.DisplayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LargeTextBIGToolStripMenuItem, Me.ClearScreenCLSToolStripMenuItem, Me.ChangeTextColorCOLORToolStripMenuItem, Me.SmallTextSMALLToolStripMenuItem})
        Me.DisplayToolStripMenuItem.Name = "DisplayToolStripMenuItem"
        Me.DisplayToolStripMenuItem.Text = "Display"
        '
        'LargeTextBIGToolStripMenuItem
        '
        Me.LargeTextBIGToolStripMenuItem.Name = "LargeTextBIGToolStripMenuItem"
        Me.LargeTextBIGToolStripMenuItem.Text = "Large text (BIG)"
        '
        'ClearScreenCLSToolStripMenuItem
        '
        Me.ClearScreenCLSToolStripMenuItem.Name = "ClearScreenCLSToolStripMenuItem"
        Me.ClearScreenCLSToolStripMenuItem.Text = "Clear screen (CLS)"
        '
        'ChangeTextColorCOLORToolStripMenuItem
        '
        Me.ChangeTextColorCOLORToolStripMenuItem.Name = "ChangeTextColorCOLORToolStripMenuItem"
        Me.ChangeTextColorCOLORToolStripMenuItem.Text = "Change text color (COLOR)"
        '
        'SmallTextSMALLToolStripMenuItem
        '
        Me.SmallTextSMALLToolStripMenuItem.Name = "SmallTextSMALLToolStripMenuItem"
        Me.SmallTextSMALLToolStripMenuItem.Text = "Small text (SMALL)"
        '
        'FileSystemToolStripMenuItem
        '
        Me.FileSystemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeDirectoryCDToolStripMenuItem, Me.CopyAFileCOPYToolStripMenuItem, Me.DeleteAFileDELToolStripMenuItem, Me.MakeADirectoryMDToolStripMenuItem, Me.MoveAFileMOVEToolStripMenuItem, Me.RemoveADirectoryRDToolStripMenuItem, Me.ChangeDriveGOToolStripMenuItem})
        Me.FileSystemToolStripMenuItem.Name = "FileSystemToolStripMenuItem"
        Me.FileSystemToolStripMenuItem.Text = "File System"
        '
        'ChangeDirectoryCDToolStripMenuItem
        '
        Me.ChangeDirectoryCDToolStripMenuItem.Name = "ChangeDirectoryCDToolStripMenuItem"
        Me.ChangeDirectoryCDToolStripMenuItem.Text = "Change directory (CD)"
        '
        'CopyAFileCOPYToolStripMenuItem
        '
        Me.CopyAFileCOPYToolStripMenuItem.Name = "CopyAFileCOPYToolStripMenuItem"
        Me.CopyAFileCOPYToolStripMenuItem.Text = "Copy a file (COPY)"
        '
        'DeleteAFileDELToolStripMenuItem
        '
        Me.DeleteAFileDELToolStripMenuItem.Name = "DeleteAFileDELToolStripMenuItem"
        Me.DeleteAFileDELToolStripMenuItem.Text = "Delete a file (DEL)"
        '
        'MakeADirectoryMDToolStripMenuItem
        '
        Me.MakeADirectoryMDToolStripMenuItem.Name = "MakeADirectoryMDToolStripMenuItem"
        Me.MakeADirectoryMDToolStripMenuItem.Text = "Make a directory (MD)"
        '
        'MoveAFileMOVEToolStripMenuItem
        '
        Me.MoveAFileMOVEToolStripMenuItem.Name = "MoveAFileMOVEToolStripMenuItem"
        Me.MoveAFileMOVEToolStripMenuItem.Text = "Move a file (MOVE)"
        '
        'RemoveADirectoryRDToolStripMenuItem
        '
        Me.RemoveADirectoryRDToolStripMenuItem.Name = "RemoveADirectoryRDToolStripMenuItem"
        Me.RemoveADirectoryRDToolStripMenuItem.Text = "Remove a directory (RD)"
        '
        'ChangeDriveGOToolStripMenuItem
        '
        Me.ChangeDriveGOToolStripMenuItem.Name = "ChangeDriveGOToolStripMenuItem"
        Me.ChangeDriveGOToolStripMenuItem.Text = "Change drive (GO)"
        '
        'UserInputToolStripMenuItem
        '
        Me.UserInputToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetACharacterFromTheKeyboardGETToolStripMenuItem, Me.GetALineOfCharactersGETSToolStripMenuItem, Me.FlushKeyboardBufferFLUSHKBToolStripMenuItem})
        Me.UserInputToolStripMenuItem.Name = "UserInputToolStripMenuItem"
        Me.UserInputToolStripMenuItem.Text = "User Input"
        '
        'GetACharacterFromTheKeyboardGETToolStripMenuItem
        '
        Me.GetACharacterFromTheKeyboardGETToolStripMenuItem.Name = "GetACharacterFromTheKeyboardGETToolStripMenuItem"
        Me.GetACharacterFromTheKeyboardGETToolStripMenuItem.Text = "Get a character from the keyboard (GET)"
        '
        'GetALineOfCharactersGETSToolStripMenuItem
        '
        Me.GetALineOfCharactersGETSToolStripMenuItem.Name = "GetALineOfCharactersGETSToolStripMenuItem"
        Me.GetALineOfCharactersGETSToolStripMenuItem.Text = "Get a line of characters (GETS)"
        '
        'FlushKeyboardBufferFLUSHKBToolStripMenuItem
        '
        Me.FlushKeyboardBufferFLUSHKBToolStripMenuItem.Name = "FlushKeyboardBufferFLUSHKBToolStripMenuItem"
        Me.FlushKeyboardBufferFLUSHKBToolStripMenuItem.Text = "Flush keyboard buffer (FLUSHKB)"
        '
        'VariablesToolStripMenuItem
        '
        Me.VariablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeclareAVariableDIMToolStripMenuItem, Me.DeclareAGlobalVariableGLOBALToolStripMenuItem, Me.RedimensionAVariableREDIMToolStripMenuItem})
        Me.VariablesToolStripMenuItem.Name = "VariablesToolStripMenuItem"
        Me.VariablesToolStripMenuItem.Text = "Variables"
        '
        'DeclareAVariableDIMToolStripMenuItem
        '
        Me.DeclareAVariableDIMToolStripMenuItem.Name = "DeclareAVariableDIMToolStripMenuItem"
        Me.DeclareAVariableDIMToolStripMenuItem.Text = "Declare a variable (DIM)"
        '
        'DeclareAGlobalVariableGLOBALToolStripMenuItem
        '
        Me.DeclareAGlobalVariableGLOBALToolStripMenuItem.Name = "DeclareAGlobalVariableGLOBALToolStripMenuItem"
        Me.DeclareAGlobalVariableGLOBALToolStripMenuItem.Text = "Declare a global variable (GLOBAL)"
        '
        'RedimensionAVariableREDIMToolStripMenuItem
        '
        Me.RedimensionAVariableREDIMToolStripMenuItem.Name = "RedimensionAVariableREDIMToolStripMenuItem"
        Me.RedimensionAVariableREDIMToolStripMenuItem.Text = "Redimension a variable (REDIM)"
        '
        'ProgramExecutionToolStripMenuItem
        '
        Me.ProgramExecutionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem, Me.EnableOrDisableDebugModeDEBUGToolStripMenuItem, Me.DoUntilLoopDOUNTILToolStripMenuItem, Me.RunAnotherScriptCALLToolStripMenuItem, Me.ExitTheCurrentScriptEXITToolStripMenuItem, Me.ExecuteASubprocedureGOSUBToolStripMenuItem, Me.ForEachLoopFOREACHNEXTToolStripMenuItem, Me.ForNextLoopFORNEXTToolStripMenuItem, Me.FunctionProcedureFUNCTIONToolStripMenuItem, Me.JumpToASubprocedureGOTOToolStripMenuItem, Me.ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem, Me.IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem, Me.ReturnToCallingStatementRETURNToolStripMenuItem, Me.HaltScriptExecutionSLEEPToolStripMenuItem, Me.SelectStatementSELECTCASEENDSELECTToolStripMenuItem, Me.DoWhileLoopWHILELOOPToolStripMenuItem, Me.ExitKiXtartQUITToolStripMenuItem})
        Me.ProgramExecutionToolStripMenuItem.Name = "ProgramExecutionToolStripMenuItem"
        Me.ProgramExecutionToolStripMenuItem.Text = "Program Execution"
        '
        'AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem
        '
        Me.AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem.Name = "AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem"
        Me.AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem.Text = "Allow or disallow cancelling of a script (BREAK)"
        '
        'EnableOrDisableDebugModeDEBUGToolStripMenuItem
        '
        Me.EnableOrDisableDebugModeDEBUGToolStripMenuItem.Name = "EnableOrDisableDebugModeDEBUGToolStripMenuItem"
        Me.EnableOrDisableDebugModeDEBUGToolStripMenuItem.Text = "Enable or disable debug mode (DEBUG)"
        '
        'DoUntilLoopDOUNTILToolStripMenuItem
        '
        Me.DoUntilLoopDOUNTILToolStripMenuItem.Name = "DoUntilLoopDOUNTILToolStripMenuItem"
        Me.DoUntilLoopDOUNTILToolStripMenuItem.Text = "Do until loop (DO...UNTIL)"
        '
        'RunAnotherScriptCALLToolStripMenuItem
        '
        Me.RunAnotherScriptCALLToolStripMenuItem.Name = "RunAnotherScriptCALLToolStripMenuItem"
        Me.RunAnotherScriptCALLToolStripMenuItem.Text = "Run another script (CALL)"
        '
        'ExitTheCurrentScriptEXITToolStripMenuItem
        '
        Me.ExitTheCurrentScriptEXITToolStripMenuItem.Name = "ExitTheCurrentScriptEXITToolStripMenuItem"
        Me.ExitTheCurrentScriptEXITToolStripMenuItem.Text = "Exit the current script (EXIT)"
        '
        'ExecuteASubprocedureGOSUBToolStripMenuItem
        '
        Me.ExecuteASubprocedureGOSUBToolStripMenuItem.Name = "ExecuteASubprocedureGOSUBToolStripMenuItem"
        Me.ExecuteASubprocedureGOSUBToolStripMenuItem.Text = "Execute a subprocedure (GOSUB)"
        '
        'ForEachLoopFOREACHNEXTToolStripMenuItem
        '
        Me.ForEachLoopFOREACHNEXTToolStripMenuItem.Name = "ForEachLoopFOREACHNEXTToolStripMenuItem"
        Me.ForEachLoopFOREACHNEXTToolStripMenuItem.Text = "For each loop (FOR EACH...NEXT)"
        '
        'ForNextLoopFORNEXTToolStripMenuItem
        '
        Me.ForNextLoopFORNEXTToolStripMenuItem.Name = "ForNextLoopFORNEXTToolStripMenuItem"
        Me.ForNextLoopFORNEXTToolStripMenuItem.Text = "For next loop (FOR...NEXT)"
        '
        'FunctionProcedureFUNCTIONToolStripMenuItem
        '
        Me.FunctionProcedureFUNCTIONToolStripMenuItem.Name = "FunctionProcedureFUNCTIONToolStripMenuItem"
        Me.FunctionProcedureFUNCTIONToolStripMenuItem.Text = "Function procedure (FUNCTION)"
        '
        'JumpToASubprocedureGOTOToolStripMenuItem
        '
        Me.JumpToASubprocedureGOTOToolStripMenuItem.Name = "JumpToASubprocedureGOTOToolStripMenuItem"
        Me.JumpToASubprocedureGOTOToolStripMenuItem.Text = "Jump to a subprocedure (GOTO)"
        '
        'ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem
        '
        Me.ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem.Name = "ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem"
        Me.ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem.Text = "Conditionally run statements (IF...ELSE...ENDIF)"
        '
        'IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem
        '
        Me.IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem.Name = "IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem"
        Me.IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem.Text = "Include code from another script (INCLUDE)"
        '
        'ReturnToCallingStatementRETURNToolStripMenuItem
        '
        Me.ReturnToCallingStatementRETURNToolStripMenuItem.Name = "ReturnToCallingStatementRETURNToolStripMenuItem"
        Me.ReturnToCallingStatementRETURNToolStripMenuItem.Text = "Return to calling statement (RETURN)"
        '
        'HaltScriptExecutionSLEEPToolStripMenuItem
        '
        Me.HaltScriptExecutionSLEEPToolStripMenuItem.Name = "HaltScriptExecutionSLEEPToolStripMenuItem"
        Me.HaltScriptExecutionSLEEPToolStripMenuItem.Text = "Halt script execution (SLEEP)"
        '
        'SelectStatementSELECTCASEENDSELECTToolStripMenuItem
        '
        Me.SelectStatementSELECTCASEENDSELECTToolStripMenuItem.Name = "SelectStatementSELECTCASEENDSELECTToolStripMenuItem"
        Me.SelectStatementSELECTCASEENDSELECTToolStripMenuItem.Text = "Select statement (SELECT...CASE...ENDSELECT)"
        '
        'DoWhileLoopWHILELOOPToolStripMenuItem
        '
        Me.DoWhileLoopWHILELOOPToolStripMenuItem.Name = "DoWhileLoopWHILELOOPToolStripMenuItem"
        Me.DoWhileLoopWHILELOOPToolStripMenuItem.Text = "Do while loop (WHILE...LOOP)"
        '
        'ExitKiXtartQUITToolStripMenuItem
        '
        Me.ExitKiXtartQUITToolStripMenuItem.Name = "ExitKiXtartQUITToolStripMenuItem"
        Me.ExitKiXtartQUITToolStripMenuItem.Text = "Exit KiXtart (QUIT)"
        '
        'EnvironmentalVariablesToolStripMenuItem
        '
        Me.EnvironmentalVariablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ForCurrentUserSETToolStripMenuItem, Me.ForKiXtartScriptSETLToolStripMenuItem, Me.ForLocalComputerSETMToolStripMenuItem})
        Me.EnvironmentalVariablesToolStripMenuItem.Name = "EnvironmentalVariablesToolStripMenuItem"
        Me.EnvironmentalVariablesToolStripMenuItem.Text = "Environmental Variables"
        '
        'ForCurrentUserSETToolStripMenuItem
        '
        Me.ForCurrentUserSETToolStripMenuItem.Name = "ForCurrentUserSETToolStripMenuItem"
        Me.ForCurrentUserSETToolStripMenuItem.Text = "For current user (SET)"
        '
        'ForKiXtartScriptSETLToolStripMenuItem
        '
        Me.ForKiXtartScriptSETLToolStripMenuItem.Name = "ForKiXtartScriptSETLToolStripMenuItem"
        Me.ForKiXtartScriptSETLToolStripMenuItem.Text = "For KiXtart script (SETL)"
        '
        'ForLocalComputerSETMToolStripMenuItem
        '
        Me.ForLocalComputerSETMToolStripMenuItem.Name = "ForLocalComputerSETMToolStripMenuItem"
        Me.ForLocalComputerSETMToolStripMenuItem.Text = "For local computer (SETM)"
        '
        'CreateCookieCOOKIE1ToolStripMenuItem
        '
        Me.CreateCookieCOOKIE1ToolStripMenuItem.Name = "CreateCookieCOOKIE1ToolStripMenuItem"
        Me.CreateCookieCOOKIE1ToolStripMenuItem.Text = "Create cookie (COOKIE1)"
        '
        'DisplayAFileDISPLAYToolStripMenuItem
        '
        Me.DisplayAFileDISPLAYToolStripMenuItem.Name = "DisplayAFileDISPLAYToolStripMenuItem"
        Me.DisplayAFileDISPLAYToolStripMenuItem.Text = "Display a file (DISPLAY)"
        '
        'RunACommandAndContinueRUNToolStripMenuItem
        '
        Me.RunACommandAndContinueRUNToolStripMenuItem.Name = "RunACommandAndContinueRUNToolStripMenuItem"
        Me.RunACommandAndContinueRUNToolStripMenuItem.Text = "Run a command and continue (RUN)"
        '
        'RunACommandAndWaitSHELLToolStripMenuItem
        '
        Me.RunACommandAndWaitSHELLToolStripMenuItem.Name = "RunACommandAndWaitSHELLToolStripMenuItem"
        Me.RunACommandAndWaitSHELLToolStripMenuItem.Text = "Run a command and wait (SHELL)"
        '
        'PlayMusicPLAYToolStripMenuItem
        '
        Me.PlayMusicPLAYToolStripMenuItem.Name = "PlayMusicPLAYToolStripMenuItem"
        Me.PlayMusicPLAYToolStripMenuItem.Text = "Play music (PLAY)"
        '
        'SynchronizeSystemClockSETTIMEToolStripMenuItem
        '
        Me.SynchronizeSystemClockSETTIMEToolStripMenuItem.Name = "SynchronizeSystemClockSETTIMEToolStripMenuItem"
        Me.SynchronizeSystemClockSETTIMEToolStripMenuItem.Text = "Synchronize system clock (SETTIME)"
        '
        'ConnectToShareUSEToolStripMenuItem
        '
        Me.ConnectToShareUSEToolStripMenuItem.Name = "ConnectToShareUSEToolStripMenuItem"
        Me.ConnectToShareUSEToolStripMenuItem.Text = "Connect to share (USE)"
        '
        'SystemBeepBEEPToolStripMenuItem
        '
        Me.SystemBeepBEEPToolStripMenuItem.Name = "SystemBeepBEEPToolStripMenuItem"
        Me.SystemBeepBEEPToolStripMenuItem.Text = "System beep (BEEP)"
        '
        'FunctionsToolStripMenuItem
        '
        Me.FunctionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OLEToolStripMenuItem, Me.RegistryToolStripMenuItem, Me.StringAndNumberManipulationToolStripMenuItem, Me.KiXtartExecutionAndDisplayToolStripMenuItem, Me.FileAndDirectoryInformationToolStripMenuItem, Me.WindowsAndPCManipulationToolStripMenuItem, Me.WindowsEventLogToolStripMenuItem, Me.CreateObjectCREATEOBJECTToolStripMenuItem, Me.GetObjectGETOBJECTToolStripMenuItem, Me.GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem, Me.ImmediateIFIIFToolStripMenuItem, Me.AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem, Me.ListGroupsUserBelongsToENUMGROUPToolStripMenuItem, Me.ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem, Me.ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem, Me.ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem, Me.SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem, Me.TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem})
        Me.FunctionsToolStripMenuItem.Name = "FunctionsToolStripMenuItem"
        Me.FunctionsToolStripMenuItem.Text = "&Functions"
        '
        'OLEToolStripMenuItem
        '
        Me.OLEToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CallFunctionOLECALLFUNCToolStripMenuItem, Me.CallProcedureOLECALLPROCToolStripMenuItem, Me.CreateObjectOLECREATEOBJECTToolStripMenuItem, Me.EnumerateObjectOLEENUMOBJECTToolStripMenuItem, Me.GetObjectOLEGETOBJECTToolStripMenuItem, Me.GetPropertyOLEGETPROPERTYToolStripMenuItem, Me.GetSubObjectOLEGETSUBOBJECTToolStripMenuItem, Me.PutPropertyOLEPUTPROPERTYToolStripMenuItem, Me.ReleaseObjectOLERELEASEOBJECTToolStripMenuItem})
        Me.OLEToolStripMenuItem.Name = "OLEToolStripMenuItem"
        Me.OLEToolStripMenuItem.Text = "OLE"
        '
        'CallFunctionOLECALLFUNCToolStripMenuItem
        '
        Me.CallFunctionOLECALLFUNCToolStripMenuItem.Name = "CallFunctionOLECALLFUNCToolStripMenuItem"
        Me.CallFunctionOLECALLFUNCToolStripMenuItem.Text = "Call function (OLECALLFUNC)"
        '
        'CallProcedureOLECALLPROCToolStripMenuItem
        '
        Me.CallProcedureOLECALLPROCToolStripMenuItem.Name = "CallProcedureOLECALLPROCToolStripMenuItem"
        Me.CallProcedureOLECALLPROCToolStripMenuItem.Text = "Call procedure (OLECALLPROC)"
        '
        'CreateObjectOLECREATEOBJECTToolStripMenuItem
        '
        Me.CreateObjectOLECREATEOBJECTToolStripMenuItem.Name = "CreateObjectOLECREATEOBJECTToolStripMenuItem"
        Me.CreateObjectOLECREATEOBJECTToolStripMenuItem.Text = "Create object (OLECREATEOBJECT)"
        '
        'EnumerateObjectOLEENUMOBJECTToolStripMenuItem
        '
        Me.EnumerateObjectOLEENUMOBJECTToolStripMenuItem.Name = "EnumerateObjectOLEENUMOBJECTToolStripMenuItem"
        Me.EnumerateObjectOLEENUMOBJECTToolStripMenuItem.Text = "Enumerate object (OLEENUMOBJECT)"
        '
        'GetObjectOLEGETOBJECTToolStripMenuItem
        '
        Me.GetObjectOLEGETOBJECTToolStripMenuItem.Name = "GetObjectOLEGETOBJECTToolStripMenuItem"
        Me.GetObjectOLEGETOBJECTToolStripMenuItem.Text = "Get object (OLEGETOBJECT)"
        '
        'GetPropertyOLEGETPROPERTYToolStripMenuItem
        '
        Me.GetPropertyOLEGETPROPERTYToolStripMenuItem.Name = "GetPropertyOLEGETPROPERTYToolStripMenuItem"
        Me.GetPropertyOLEGETPROPERTYToolStripMenuItem.Text = "Get property (OLEGETPROPERTY)"
        '
        'GetSubObjectOLEGETSUBOBJECTToolStripMenuItem
        '
        Me.GetSubObjectOLEGETSUBOBJECTToolStripMenuItem.Name = "GetSubObjectOLEGETSUBOBJECTToolStripMenuItem"
        Me.GetSubObjectOLEGETSUBOBJECTToolStripMenuItem.Text = "Get sub object (OLEGETSUBOBJECT)"
        '
        'PutPropertyOLEPUTPROPERTYToolStripMenuItem
        '
        Me.PutPropertyOLEPUTPROPERTYToolStripMenuItem.Name = "PutPropertyOLEPUTPROPERTYToolStripMenuItem"
        Me.PutPropertyOLEPUTPROPERTYToolStripMenuItem.Text = "Put property (OLEPUTPROPERTY)"
        '
        'ReleaseObjectOLERELEASEOBJECTToolStripMenuItem
        '
        Me.ReleaseObjectOLERELEASEOBJECTToolStripMenuItem.Name = "ReleaseObjectOLERELEASEOBJECTToolStripMenuItem"
        Me.ReleaseObjectOLERELEASEOBJECTToolStripMenuItem.Text = "Release object (OLERELEASEOBJECT)"
        '
        'RegistryToolStripMenuItem
        '
        Me.RegistryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddKeyADDKEYToolStripMenuItem, Me.SaveKeySAVEKEYToolStripMenuItem, Me.DeleteKeyDELKEYToolStripMenuItem, Me.DeleteValueDELVALUEToolStripMenuItem, Me.DeleteKeyAndSubkeysDELTREEToolStripMenuItem, Me.EnumerateKeyENUMKEYToolStripMenuItem, Me.GetKeyNameENUMVALUEToolStripMenuItem, Me.CheckIfKeyExistsEXISTKEYToolStripMenuItem, Me.CheckIfKeyExistsKEYEXISTToolStripMenuItem, Me.LoadHiveLOADHIVEToolStripMenuItem, Me.UnloadHiveUNLOADHIVEToolStripMenuItem, Me.LoadKeyLOADKEYToolStripMenuItem, Me.ReadTypeREADTYPEToolStripMenuItem, Me.ReadValueREADVALUEToolStripMenuItem, Me.WriteValueWRITEVALUEToolStripMenuItem})
        Me.RegistryToolStripMenuItem.Name = "RegistryToolStripMenuItem"
        Me.RegistryToolStripMenuItem.Text = "Registry"
        '
        'AddKeyADDKEYToolStripMenuItem
        '
        Me.AddKeyADDKEYToolStripMenuItem.Name = "AddKeyADDKEYToolStripMenuItem"
        Me.AddKeyADDKEYToolStripMenuItem.Text = "Add key (ADDKEY)"
        '
        'SaveKeySAVEKEYToolStripMenuItem
        '
        Me.SaveKeySAVEKEYToolStripMenuItem.Name = "SaveKeySAVEKEYToolStripMenuItem"
        Me.SaveKeySAVEKEYToolStripMenuItem.Text = "Save key (SAVEKEY)"
        '
        'DeleteKeyDELKEYToolStripMenuItem
        '
        Me.DeleteKeyDELKEYToolStripMenuItem.Name = "DeleteKeyDELKEYToolStripMenuItem"
        Me.DeleteKeyDELKEYToolStripMenuItem.Text = "Delete key (DELKEY)"
        '
        'DeleteValueDELVALUEToolStripMenuItem
        '
        Me.DeleteValueDELVALUEToolStripMenuItem.Name = "DeleteValueDELVALUEToolStripMenuItem"
        Me.DeleteValueDELVALUEToolStripMenuItem.Text = "Delete value (DELVALUE)"
        '
        'DeleteKeyAndSubkeysDELTREEToolStripMenuItem
        '
        Me.DeleteKeyAndSubkeysDELTREEToolStripMenuItem.Name = "DeleteKeyAndSubkeysDELTREEToolStripMenuItem"
        Me.DeleteKeyAndSubkeysDELTREEToolStripMenuItem.Text = "Delete key and subkeys (DELTREE)"
        '
        'EnumerateKeyENUMKEYToolStripMenuItem
        '
        Me.EnumerateKeyENUMKEYToolStripMenuItem.Name = "EnumerateKeyENUMKEYToolStripMenuItem"
        Me.EnumerateKeyENUMKEYToolStripMenuItem.Text = "Enumerate key (ENUMKEY)"
        '
        'GetKeyNameENUMVALUEToolStripMenuItem
        '
        Me.GetKeyNameENUMVALUEToolStripMenuItem.Name = "GetKeyNameENUMVALUEToolStripMenuItem"
        Me.GetKeyNameENUMVALUEToolStripMenuItem.Text = "Get key name (ENUMVALUE)"
        '
        'CheckIfKeyExistsEXISTKEYToolStripMenuItem
        '
        Me.CheckIfKeyExistsEXISTKEYToolStripMenuItem.Name = "CheckIfKeyExistsEXISTKEYToolStripMenuItem"
        Me.CheckIfKeyExistsEXISTKEYToolStripMenuItem.Text = "Check if key exists (EXISTKEY)"
        '
        'CheckIfKeyExistsKEYEXISTToolStripMenuItem
        '
        Me.CheckIfKeyExistsKEYEXISTToolStripMenuItem.Name = "CheckIfKeyExistsKEYEXISTToolStripMenuItem"
        Me.CheckIfKeyExistsKEYEXISTToolStripMenuItem.Text = "Check if key exists (KEYEXIST)"
        '
        'LoadHiveLOADHIVEToolStripMenuItem
        '
        Me.LoadHiveLOADHIVEToolStripMenuItem.Name = "LoadHiveLOADHIVEToolStripMenuItem"
        Me.LoadHiveLOADHIVEToolStripMenuItem.Text = "Load hive (LOADHIVE)"
        '
        'UnloadHiveUNLOADHIVEToolStripMenuItem
        '
        Me.UnloadHiveUNLOADHIVEToolStripMenuItem.Name = "UnloadHiveUNLOADHIVEToolStripMenuItem"
        Me.UnloadHiveUNLOADHIVEToolStripMenuItem.Text = "Unload hive (UNLOADHIVE)"
        '
        'LoadKeyLOADKEYToolStripMenuItem
        '
        Me.LoadKeyLOADKEYToolStripMenuItem.Name = "LoadKeyLOADKEYToolStripMenuItem"
        Me.LoadKeyLOADKEYToolStripMenuItem.Text = "Load key (LOADKEY)"
        '
        'ReadTypeREADTYPEToolStripMenuItem
        '
        Me.ReadTypeREADTYPEToolStripMenuItem.Name = "ReadTypeREADTYPEToolStripMenuItem"
        Me.ReadTypeREADTYPEToolStripMenuItem.Text = "Read type (READTYPE)"
        '
        'ReadValueREADVALUEToolStripMenuItem
        '
        Me.ReadValueREADVALUEToolStripMenuItem.Name = "ReadValueREADVALUEToolStripMenuItem"
        Me.ReadValueREADVALUEToolStripMenuItem.Text = "Read value (READVALUE)"
        '
        'WriteValueWRITEVALUEToolStripMenuItem
        '
        Me.WriteValueWRITEVALUEToolStripMenuItem.Name = "WriteValueWRITEVALUEToolStripMenuItem"
        Me.WriteValueWRITEVALUEToolStripMenuItem.Text = "Write value (WRITEVALUE)"
        '
        'StringAndNumberManipulationToolStripMenuItem
        '
        Me.StringAndNumberManipulationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConvertToolStripMenuItem, Me.StringsToolStripMenuItem, Me.NumbersToolStripMenuItem, Me.InsertASpecialCharacterCHRToolStripMenuItem, Me.SearchAnArrayForAnExpressionASCANToolStripMenuItem, Me.GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem, Me.GetNumericTypeOfVariableVARTYPEToolStripMenuItem, Me.GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem})
        Me.StringAndNumberManipulationToolStripMenuItem.Name = "StringAndNumberManipulationToolStripMenuItem"
        Me.StringAndNumberManipulationToolStripMenuItem.Text = "String And Number Manipulation"
        '
        'ConvertToolStripMenuItem
        '
        Me.ConvertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnExpressionToDoubleCDBLToolStripMenuItem, Me.AnExpressionToIntegerCINTToolStripMenuItem, Me.AnExpressionToStringCSTRToolStripMenuItem, Me.AStringToLowercaseLCASEToolStripMenuItem, Me.AStringToUppercaseUCASEToolStripMenuItem, Me.ADecimalToHexadecimalDECTOHEXToolStripMenuItem, Me.AFractionToIntegerRoundedUpFIXToolStripMenuItem, Me.AFractionToIntegerRoundedDownINTToolStripMenuItem})
        Me.ConvertToolStripMenuItem.Name = "ConvertToolStripMenuItem"
        Me.ConvertToolStripMenuItem.Text = "Convert"
        '
        'AnExpressionToDoubleCDBLToolStripMenuItem
        '
        Me.AnExpressionToDoubleCDBLToolStripMenuItem.Name = "AnExpressionToDoubleCDBLToolStripMenuItem"
        Me.AnExpressionToDoubleCDBLToolStripMenuItem.Text = "An expression to double (CDBL)"
        '
        'AnExpressionToIntegerCINTToolStripMenuItem
        '
        Me.AnExpressionToIntegerCINTToolStripMenuItem.Name = "AnExpressionToIntegerCINTToolStripMenuItem"
        Me.AnExpressionToIntegerCINTToolStripMenuItem.Text = "An expression to integer (CINT)"
        '
        'AnExpressionToStringCSTRToolStripMenuItem
        '
        Me.AnExpressionToStringCSTRToolStripMenuItem.Name = "AnExpressionToStringCSTRToolStripMenuItem"
        Me.AnExpressionToStringCSTRToolStripMenuItem.Text = "An expression to string (CSTR)"
        '
        'AStringToLowercaseLCASEToolStripMenuItem
        '
        Me.AStringToLowercaseLCASEToolStripMenuItem.Name = "AStringToLowercaseLCASEToolStripMenuItem"
        Me.AStringToLowercaseLCASEToolStripMenuItem.Text = "A string to lowercase (LCASE)"
        '
        'AStringToUppercaseUCASEToolStripMenuItem
        '
        Me.AStringToUppercaseUCASEToolStripMenuItem.Name = "AStringToUppercaseUCASEToolStripMenuItem"
        Me.AStringToUppercaseUCASEToolStripMenuItem.Text = "A string to uppercase (UCASE)"
        '
        'ADecimalToHexadecimalDECTOHEXToolStripMenuItem
        '
        Me.ADecimalToHexadecimalDECTOHEXToolStripMenuItem.Name = "ADecimalToHexadecimalDECTOHEXToolStripMenuItem"
        Me.ADecimalToHexadecimalDECTOHEXToolStripMenuItem.Text = "A decimal to hexadecimal (DECTOHEX)"
        '
        'AFractionToIntegerRoundedUpFIXToolStripMenuItem
        '
        Me.AFractionToIntegerRoundedUpFIXToolStripMenuItem.Name = "AFractionToIntegerRoundedUpFIXToolStripMenuItem"
        Me.AFractionToIntegerRoundedUpFIXToolStripMenuItem.Text = "A fraction to integer rounded up (FIX)"
        '
        'AFractionToIntegerRoundedDownINTToolStripMenuItem
        '
        Me.AFractionToIntegerRoundedDownINTToolStripMenuItem.Name = "AFractionToIntegerRoundedDownINTToolStripMenuItem"
        Me.AFractionToIntegerRoundedDownINTToolStripMenuItem.Text = "A fraction to integer rounded down (INT)"
        '
        'StringsToolStripMenuItem
        '
        Me.StringsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SplitAStringIntoAArraySPLITToolStripMenuItem, Me.ASCIICodeOfACharacterASCToolStripMenuItem, Me.JoinStringsInArrayJOINToolStripMenuItem, Me.LengthOfAStringLENToolStripMenuItem, Me.CharactersFromLeftOfStringLEFTToolStripMenuItem, Me.CharactersFromRightOfStringRIGHTToolStripMenuItem, Me.StripLeadingSpacesFromStringLTRIMToolStripMenuItem, Me.StripTrailingSpacesFromStringRTRIMToolStripMenuItem, Me.StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem, Me.ValueOfAStringVALToolStripMenuItem, Me.GetPartOfAStringSUBSTRToolStripMenuItem, Me.FindAStringINSTRToolStripMenuItem, Me.FindAStringInReverseINSTRREVToolStripMenuItem})
        Me.StringsToolStripMenuItem.Name = "StringsToolStripMenuItem"
        Me.StringsToolStripMenuItem.Text = "Strings"
        '
        'SplitAStringIntoAArraySPLITToolStripMenuItem
        '
        Me.SplitAStringIntoAArraySPLITToolStripMenuItem.Name = "SplitAStringIntoAArraySPLITToolStripMenuItem"
        Me.SplitAStringIntoAArraySPLITToolStripMenuItem.Text = "Split a string into a array (SPLIT)"
        '
        'ASCIICodeOfACharacterASCToolStripMenuItem
        '
        Me.ASCIICodeOfACharacterASCToolStripMenuItem.Name = "ASCIICodeOfACharacterASCToolStripMenuItem"
        Me.ASCIICodeOfACharacterASCToolStripMenuItem.Text = "ASCII code of a character (ASC)"
        '
        'JoinStringsInArrayJOINToolStripMenuItem
        '
        Me.JoinStringsInArrayJOINToolStripMenuItem.Name = "JoinStringsInArrayJOINToolStripMenuItem"
        Me.JoinStringsInArrayJOINToolStripMenuItem.Text = "Join strings in array (JOIN)"
        '
        'LengthOfAStringLENToolStripMenuItem
        '
        Me.LengthOfAStringLENToolStripMenuItem.Name = "LengthOfAStringLENToolStripMenuItem"
        Me.LengthOfAStringLENToolStripMenuItem.Text = "Length of a string (LEN)"
        '
        'CharactersFromLeftOfStringLEFTToolStripMenuItem
        '
        Me.CharactersFromLeftOfStringLEFTToolStripMenuItem.Name = "CharactersFromLeftOfStringLEFTToolStripMenuItem"
        Me.CharactersFromLeftOfStringLEFTToolStripMenuItem.Text = "Characters from left of string (LEFT)"
        '
        'CharactersFromRightOfStringRIGHTToolStripMenuItem
        '
        Me.CharactersFromRightOfStringRIGHTToolStripMenuItem.Name = "CharactersFromRightOfStringRIGHTToolStripMenuItem"
        Me.CharactersFromRightOfStringRIGHTToolStripMenuItem.Text = "Characters from right of string (RIGHT)"
        '
        'StripLeadingSpacesFromStringLTRIMToolStripMenuItem
        '
        Me.StripLeadingSpacesFromStringLTRIMToolStripMenuItem.Name = "StripLeadingSpacesFromStringLTRIMToolStripMenuItem"
        Me.StripLeadingSpacesFromStringLTRIMToolStripMenuItem.Text = "Strip leading spaces from string (LTRIM)"
        '
        'StripTrailingSpacesFromStringRTRIMToolStripMenuItem
        '
        Me.StripTrailingSpacesFromStringRTRIMToolStripMenuItem.Name = "StripTrailingSpacesFromStringRTRIMToolStripMenuItem"
        Me.StripTrailingSpacesFromStringRTRIMToolStripMenuItem.Text = "Strip trailing spaces from string (RTRIM)"
        '
        'StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem
        '
        Me.StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem.Name = "StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem"
        Me.StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem.Text = "Strip leading and trailing spaces from string (TRIM)"
        '
        'ValueOfAStringVALToolStripMenuItem
        '
        Me.ValueOfAStringVALToolStripMenuItem.Name = "ValueOfAStringVALToolStripMenuItem"
        Me.ValueOfAStringVALToolStripMenuItem.Text = "Value of a string (VAL)"
        '
        'GetPartOfAStringSUBSTRToolStripMenuItem
        '
        Me.GetPartOfAStringSUBSTRToolStripMenuItem.Name = "GetPartOfAStringSUBSTRToolStripMenuItem"
        Me.GetPartOfAStringSUBSTRToolStripMenuItem.Text = "Get part of a string (SUBSTR)"
        '
        'FindAStringINSTRToolStripMenuItem
        '
        Me.FindAStringINSTRToolStripMenuItem.Name = "FindAStringINSTRToolStripMenuItem"
        Me.FindAStringINSTRToolStripMenuItem.Text = "Find a string (INSTR)"
        '
        'FindAStringInReverseINSTRREVToolStripMenuItem
        '
        Me.FindAStringInReverseINSTRREVToolStripMenuItem.Name = "FindAStringInReverseINSTRREVToolStripMenuItem"
        Me.FindAStringInReverseINSTRREVToolStripMenuItem.Text = "Find a string in reverse (INSTRREV)"
        '
        'NumbersToolStripMenuItem
        '
        Me.NumbersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AbsoluteValueOfANumberABSToolStripMenuItem, Me.RoundANumberToXDecimalPlacesROUNDToolStripMenuItem, Me.ReturnARandomNumberRNDToolStripMenuItem, Me.ReturnASeededRandomNumberSRNDToolStripMenuItem, Me.FormatANumberFORMATNUMBERToolStripMenuItem})
        Me.NumbersToolStripMenuItem.Name = "NumbersToolStripMenuItem"
        Me.NumbersToolStripMenuItem.Text = "Numbers"
        '
        'AbsoluteValueOfANumberABSToolStripMenuItem
        '
        Me.AbsoluteValueOfANumberABSToolStripMenuItem.Name = "AbsoluteValueOfANumberABSToolStripMenuItem"
        Me.AbsoluteValueOfANumberABSToolStripMenuItem.Text = "Absolute value of a number (ABS)"
        '
        'RoundANumberToXDecimalPlacesROUNDToolStripMenuItem
        '
        Me.RoundANumberToXDecimalPlacesROUNDToolStripMenuItem.Name = "RoundANumberToXDecimalPlacesROUNDToolStripMenuItem"
        Me.RoundANumberToXDecimalPlacesROUNDToolStripMenuItem.Text = "Round a number to x decimal places (ROUND)"
        '
        'ReturnARandomNumberRNDToolStripMenuItem
        '
        Me.ReturnARandomNumberRNDToolStripMenuItem.Name = "ReturnARandomNumberRNDToolStripMenuItem"
        Me.ReturnARandomNumberRNDToolStripMenuItem.Text = "Return a random number (RND)"
        '
        'ReturnASeededRandomNumberSRNDToolStripMenuItem
        '
        Me.ReturnASeededRandomNumberSRNDToolStripMenuItem.Name = "ReturnASeededRandomNumberSRNDToolStripMenuItem"
        Me.ReturnASeededRandomNumberSRNDToolStripMenuItem.Text = "Return a seeded random number (SRND)"
        '
        'FormatANumberFORMATNUMBERToolStripMenuItem
        '
        Me.FormatANumberFORMATNUMBERToolStripMenuItem.Name = "FormatANumberFORMATNUMBERToolStripMenuItem"
        Me.FormatANumberFORMATNUMBERToolStripMenuItem.Text = "Format a number (FORMATNUMBER)"
        '
        'InsertASpecialCharacterCHRToolStripMenuItem
        '
        Me.InsertASpecialCharacterCHRToolStripMenuItem.Name = "InsertASpecialCharacterCHRToolStripMenuItem"
        Me.InsertASpecialCharacterCHRToolStripMenuItem.Text = "Insert a special character (CHR)"
        '
        'SearchAnArrayForAnExpressionASCANToolStripMenuItem
        '
        Me.SearchAnArrayForAnExpressionASCANToolStripMenuItem.Name = "SearchAnArrayForAnExpressionASCANToolStripMenuItem"
        Me.SearchAnArrayForAnExpressionASCANToolStripMenuItem.Text = "Search an array for an expression (ASCAN)"
        '
        'GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem
        '
        Me.GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem.Name = "GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem"
        Me.GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem.Text = "Get largest subscript of an array (UBOUND)"
        '
        'GetNumericTypeOfVariableVARTYPEToolStripMenuItem
        '
        Me.GetNumericTypeOfVariableVARTYPEToolStripMenuItem.Name = "GetNumericTypeOfVariableVARTYPEToolStripMenuItem"
        Me.GetNumericTypeOfVariableVARTYPEToolStripMenuItem.Text = "Get numeric type of variable (VARTYPE)"
        '
        'GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem
        '
        Me.GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem.Name = "GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem"
        Me.GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem.Text = "Get description of type of variable (VARTYPENAME)"
        '
        'KiXtartExecutionAndDisplayToolStripMenuItem
        '
        Me.KiXtartExecutionAndDisplayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveCursorToACertainPositionATToolStripMenuItem, Me.DrawABoxBOXToolStripMenuItem, Me.ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem, Me.CheckForKeyboardInputKBHITToolStripMenuItem, Me.CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem, Me.DisplayAMessageBoxMESSAGEBOXToolStripMenuItem, Me.RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem, Me.ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem, Me.SetKiXtartOptionsSETOPTIONSToolStripMenuItem, Me.SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem})
        Me.KiXtartExecutionAndDisplayToolStripMenuItem.Name = "KiXtartExecutionAndDisplayToolStripMenuItem"
        Me.KiXtartExecutionAndDisplayToolStripMenuItem.Text = "KiXtart Execution And Display"
        '
        'MoveCursorToACertainPositionATToolStripMenuItem
        '
        Me.MoveCursorToACertainPositionATToolStripMenuItem.Name = "MoveCursorToACertainPositionATToolStripMenuItem"
        Me.MoveCursorToACertainPositionATToolStripMenuItem.Text = "Move cursor to a certain position (AT)"
        '
        'DrawABoxBOXToolStripMenuItem
        '
        Me.DrawABoxBOXToolStripMenuItem.Name = "DrawABoxBOXToolStripMenuItem"
        Me.DrawABoxBOXToolStripMenuItem.Text = "Draw a box (BOX)"
        '
        'ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem
        '
        Me.ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem.Name = "ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem"
        Me.ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem.Text = "Execute a piece of KiXtart code (EXECUTE)"
        '
        'CheckForKeyboardInputKBHITToolStripMenuItem
        '
        Me.CheckForKeyboardInputKBHITToolStripMenuItem.Name = "CheckForKeyboardInputKBHITToolStripMenuItem"
        Me.CheckForKeyboardInputKBHITToolStripMenuItem.Text = "Check for keyboard input (KBHIT)"
        '
        'CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem
        '
        Me.CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem.Name = "CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem"
        Me.CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem.Text = "Check if a variable was declared (ISDECLARED)"
        '
        'DisplayAMessageBoxMESSAGEBOXToolStripMenuItem
        '
        Me.DisplayAMessageBoxMESSAGEBOXToolStripMenuItem.Name = "DisplayAMessageBoxMESSAGEBOXToolStripMenuItem"
        Me.DisplayAMessageBoxMESSAGEBOXToolStripMenuItem.Text = "Display a message box (MESSAGEBOX)"
        '
        'RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem
        '
        Me.RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem.Name = "RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem"
        Me.RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem.Text = "Redirect screen output to a file (REDIRECTOUTPUT)"
        '
        'ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem
        '
        Me.ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem.Name = "ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem"
        Me.ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem.Text = "Change display of KiXtart window (SETCONSOLE)"
        '
        'SetKiXtartOptionsSETOPTIONSToolStripMenuItem
        '
        Me.SetKiXtartOptionsSETOPTIONSToolStripMenuItem.Name = "SetKiXtartOptionsSETOPTIONSToolStripMenuItem"
        Me.SetKiXtartOptionsSETOPTIONSToolStripMenuItem.Text = "Set KiXtart options (SETOPTIONS)"
        '
        'SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem
        '
        Me.SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem.Name = "SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem"
        Me.SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem.Text = "Set the title of the current console (SETTITLE)"
        '
        'FileAndDirectoryInformationToolStripMenuItem
        '
        Me.FileAndDirectoryInformationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenAFileOPENToolStripMenuItem, Me.CloseAFileCLOSEToolStripMenuItem, Me.CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem, Me.GetListOfFilesInADirectoryDIRToolStripMenuItem, Me.CheckIfAFileExistsEXISTToolStripMenuItem, Me.ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem, Me.DiskSpaceAvailableGETDISKSPACEToolStripMenuItem, Me.AttributesOfAFileGETFILEATTRToolStripMenuItem, Me.SetAttributesOnAFileSETFILEATTRToolStripMenuItem, Me.SizeOfAFileGETFILESIZEToolStripMenuItem, Me.DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem, Me.VersionOfAFileGETFILEVERSIONToolStripMenuItem, Me.ReadALineFromAFileREADLINEToolStripMenuItem, Me.WriteALineToAFileWRITELINEToolStripMenuItem, Me.ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem, Me.WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem})
        Me.FileAndDirectoryInformationToolStripMenuItem.Name = "FileAndDirectoryInformationToolStripMenuItem"
        Me.FileAndDirectoryInformationToolStripMenuItem.Text = "File And Directory Information"
        '
        'OpenAFileOPENToolStripMenuItem
        '
        Me.OpenAFileOPENToolStripMenuItem.Name = "OpenAFileOPENToolStripMenuItem"
        Me.OpenAFileOPENToolStripMenuItem.Text = "Open a file (OPEN)"
        '
        'CloseAFileCLOSEToolStripMenuItem
        '
        Me.CloseAFileCLOSEToolStripMenuItem.Name = "CloseAFileCLOSEToolStripMenuItem"
        Me.CloseAFileCLOSEToolStripMenuItem.Text = "Close a file (CLOSE)"
        '
        'CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem
        '
        Me.CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem.Name = "CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem"
        Me.CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem.Text = "Compare date and time of two files (COMPAREFILETIMES)"
        '
        'GetListOfFilesInADirectoryDIRToolStripMenuItem
        '
        Me.GetListOfFilesInADirectoryDIRToolStripMenuItem.Name = "GetListOfFilesInADirectoryDIRToolStripMenuItem"
        Me.GetListOfFilesInADirectoryDIRToolStripMenuItem.Text = "Get list of files in a directory (DIR)"
        '
        'CheckIfAFileExistsEXISTToolStripMenuItem
        '
        Me.CheckIfAFileExistsEXISTToolStripMenuItem.Name = "CheckIfAFileExistsEXISTToolStripMenuItem"
        Me.CheckIfAFileExistsEXISTToolStripMenuItem.Text = "Check if a file exists (EXIST)"
        '
        'ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem
        '
        Me.ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem.Name = "ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem"
        Me.ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem.Text = "Return first available file handle (FREEFILEHANDLE)"
        '
        'DiskSpaceAvailableGETDISKSPACEToolStripMenuItem
        '
        Me.DiskSpaceAvailableGETDISKSPACEToolStripMenuItem.Name = "DiskSpaceAvailableGETDISKSPACEToolStripMenuItem"
        Me.DiskSpaceAvailableGETDISKSPACEToolStripMenuItem.Text = "Disk space available (GETDISKSPACE)"
        '
        'AttributesOfAFileGETFILEATTRToolStripMenuItem
        '
        Me.AttributesOfAFileGETFILEATTRToolStripMenuItem.Name = "AttributesOfAFileGETFILEATTRToolStripMenuItem"
        Me.AttributesOfAFileGETFILEATTRToolStripMenuItem.Text = "Attributes of a file (GETFILEATTR)"
        '
        'SetAttributesOnAFileSETFILEATTRToolStripMenuItem
        '
        Me.SetAttributesOnAFileSETFILEATTRToolStripMenuItem.Name = "SetAttributesOnAFileSETFILEATTRToolStripMenuItem"
        Me.SetAttributesOnAFileSETFILEATTRToolStripMenuItem.Text = "Set attributes on a file (SETFILEATTR)"
        '
        'SizeOfAFileGETFILESIZEToolStripMenuItem
        '
        Me.SizeOfAFileGETFILESIZEToolStripMenuItem.Name = "SizeOfAFileGETFILESIZEToolStripMenuItem"
        Me.SizeOfAFileGETFILESIZEToolStripMenuItem.Text = "Size of a file (GETFILESIZE)"
        '
        'DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem
        '
        Me.DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem.Name = "DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem"
        Me.DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem.Text = "Date and time information of a file (GETFILETIME)"
        '
        'VersionOfAFileGETFILEVERSIONToolStripMenuItem
        '
        Me.VersionOfAFileGETFILEVERSIONToolStripMenuItem.Name = "VersionOfAFileGETFILEVERSIONToolStripMenuItem"
        Me.VersionOfAFileGETFILEVERSIONToolStripMenuItem.Text = "Version of a file (GETFILEVERSION)"
        '
        'ReadALineFromAFileREADLINEToolStripMenuItem
        '
        Me.ReadALineFromAFileREADLINEToolStripMenuItem.Name = "ReadALineFromAFileREADLINEToolStripMenuItem"
        Me.ReadALineFromAFileREADLINEToolStripMenuItem.Text = "Read a line from a file (READLINE)"
        '
        'WriteALineToAFileWRITELINEToolStripMenuItem
        '
        Me.WriteALineToAFileWRITELINEToolStripMenuItem.Name = "WriteALineToAFileWRITELINEToolStripMenuItem"
        Me.WriteALineToAFileWRITELINEToolStripMenuItem.Text = "Write a line to a file (WRITELINE)"
        '
        'ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem
        '
        Me.ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem.Name = "ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem"
        Me.ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem.Text = "Read a line from a profile string (READPROFILESTRING)"
        '
        'WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem
        '
        Me.WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem.Name = "WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem"
        Me.WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem.Text = "Write a line to a profile string (WRITEPROFILESTRING)"
        '
        'WindowsAndPCManipulationToolStripMenuItem
        '
        Me.WindowsAndPCManipulationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem, Me.RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem, Me.SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem, Me.AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem, Me.RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem, Me.DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem, Me.AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem, Me.DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem, Me.ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem, Me.SetWallpaperSETWALLPAPERToolStripMenuItem, Me.LogoffUserLOGOFFToolStripMenuItem, Me.ShutdownComputerSHUTDOWNToolStripMenuItem})
        Me.WindowsAndPCManipulationToolStripMenuItem.Name = "WindowsAndPCManipulationToolStripMenuItem"
        Me.WindowsAndPCManipulationToolStripMenuItem.Text = "Windows And PC Manipulation"
        '
        'AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem
        '
        Me.AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem.Name = "AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem"
        Me.AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem.Text = "Add a printer (ADDPRINTERCONNECTION)"
        '
        'RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem
        '
        Me.RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem.Name = "RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem"
        Me.RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem.Text = "Remove a printer (DELPRINTERCONNECTION)"
        '
        'SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem
        '
        Me.SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem.Name = "SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem"
        Me.SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem.Text = "Set the default printer (SETDEFAULTPRINTER)"
        '
        'AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem
        '
        Me.AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem.Name = "AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem"
        Me.AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem.Text = "Add a program group (ADDPROGRAMGROUP)"
        '
        'RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem
        '
        Me.RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem.Name = "RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem"
        Me.RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem.Text = "Remove a program group (DELPROGRAMGROUP)"
        '
        'DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem
        '
        Me.DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem.Name = "DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem"
        Me.DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem.Text = "Display an existing program group (SHOWPROGRAMGROUP)"
        '
        'AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem
        '
        Me.AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem.Name = "AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem"
        Me.AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem.Text = "Add an item to a program group (ADDPROGRAMITEM)"
        '
        'DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem
        '
        Me.DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem.Name = "DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem"
        Me.DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem.Text = "Delete an item from a program group (DELPROGRAMITEM)"
        '
        'ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem
        '
        Me.ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem.Name = "ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem"
        Me.ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem.Text = "Change PC power state (SETSYSTEMSTATE)"
        '
        'SetWallpaperSETWALLPAPERToolStripMenuItem
        '
        Me.SetWallpaperSETWALLPAPERToolStripMenuItem.Name = "SetWallpaperSETWALLPAPERToolStripMenuItem"
        Me.SetWallpaperSETWALLPAPERToolStripMenuItem.Text = "Set wallpaper (SETWALLPAPER)"
        '
        'LogoffUserLOGOFFToolStripMenuItem
        '
        Me.LogoffUserLOGOFFToolStripMenuItem.Name = "LogoffUserLOGOFFToolStripMenuItem"
        Me.LogoffUserLOGOFFToolStripMenuItem.Text = "Logoff user (LOGOFF)"
        '
        'ShutdownComputerSHUTDOWNToolStripMenuItem
        '
        Me.ShutdownComputerSHUTDOWNToolStripMenuItem.Name = "ShutdownComputerSHUTDOWNToolStripMenuItem"
        Me.ShutdownComputerSHUTDOWNToolStripMenuItem.Text = "Shutdown computer (SHUTDOWN)"
        '
        'WindowsEventLogToolStripMenuItem
        '
        Me.WindowsEventLogToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupEventLogBACKUPEVENTLOGToolStripMenuItem, Me.ClearEventLogCLEAREVENTLOGToolStripMenuItem, Me.LogAEventLOGEVENTToolStripMenuItem})
        Me.WindowsEventLogToolStripMenuItem.Name = "WindowsEventLogToolStripMenuItem"
        Me.WindowsEventLogToolStripMenuItem.Text = "Windows Event Log"
        '
        'BackupEventLogBACKUPEVENTLOGToolStripMenuItem
        '
        Me.BackupEventLogBACKUPEVENTLOGToolStripMenuItem.Name = "BackupEventLogBACKUPEVENTLOGToolStripMenuItem"
        Me.BackupEventLogBACKUPEVENTLOGToolStripMenuItem.Text = "Backup event log (BACKUPEVENTLOG)"
        '
        'ClearEventLogCLEAREVENTLOGToolStripMenuItem
        '
        Me.ClearEventLogCLEAREVENTLOGToolStripMenuItem.Name = "ClearEventLogCLEAREVENTLOGToolStripMenuItem"
        Me.ClearEventLogCLEAREVENTLOGToolStripMenuItem.Text = "Clear event log (CLEAREVENTLOG)"
        '
        'LogAEventLOGEVENTToolStripMenuItem
        '
        Me.LogAEventLOGEVENTToolStripMenuItem.Name = "LogAEventLOGEVENTToolStripMenuItem"
        Me.LogAEventLOGEVENTToolStripMenuItem.Text = "Log a event (LOGEVENT)"
        '
        'CreateObjectCREATEOBJECTToolStripMenuItem
        '
        Me.CreateObjectCREATEOBJECTToolStripMenuItem.Name = "CreateObjectCREATEOBJECTToolStripMenuItem"
        Me.CreateObjectCREATEOBJECTToolStripMenuItem.Text = "Create object (CREATEOBJECT)"
        '
        'GetObjectGETOBJECTToolStripMenuItem
        '
        Me.GetObjectGETOBJECTToolStripMenuItem.Name = "GetObjectGETOBJECTToolStripMenuItem"
        Me.GetObjectGETOBJECTToolStripMenuItem.Text = "Get object (GETOBJECT)"
        '
        'GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem
        '
        Me.GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem.Name = "GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem"
        Me.GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem.Text = "Get command line queue (GETCOMMANDLINE)"
        '
        'ImmediateIFIIFToolStripMenuItem
        '
        Me.ImmediateIFIIFToolStripMenuItem.Name = "ImmediateIFIIFToolStripMenuItem"
        Me.ImmediateIFIIFToolStripMenuItem.Text = "Immediate IF (IIF)"
        '
        'AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem
        '
        Me.AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem.Name = "AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem"
        Me.AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem.Text = "Amount of system memory (MEMORYSIZE)"
        '
        'ListGroupsUserBelongsToENUMGROUPToolStripMenuItem
        '
        Me.ListGroupsUserBelongsToENUMGROUPToolStripMenuItem.Name = "ListGroupsUserBelongsToENUMGROUPToolStripMenuItem"
        Me.ListGroupsUserBelongsToENUMGROUPToolStripMenuItem.Text = "List groups user belongs to (ENUMGROUP)"
        '
        'ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem
        '
        Me.ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem.Name = "ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem"
        Me.ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem.Text = "List local groups user belongs to (ENUMLOCALGROUP)"
        '
        'ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem
        '
        Me.ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem.Name = "ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem"
        Me.ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem.Text = "List TCPIP information on local system (ENUMIPINFO)"
        '
        'ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem
        '
        Me.ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem.Name = "ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem"
        Me.ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem.Text = "Expand environment variables to plain text (EXPANDENVIRONMENTVARS)"
        '
        'SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem
        '
        Me.SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem.Name = "SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem"
        Me.SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem.Text = "Send message to user on machine (SENDMESSAGE)"
        '
        'TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem
        '
        Me.TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem.Name = "TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem"
        Me.TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem.Text = "Translate security ID into a name (SIDTONAME)"
        '
        'MacrosToolStripMenuItem
        '
        Me.MacrosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogonAndSessionInformationToolStripMenuItem, Me.KiXtartInformationToolStripMenuItem, Me.ComputerInformationToolStripMenuItem, Me.TimeAndDateToolStripMenuItem, Me.CurrentUserInformationToolStripMenuItem, Me.CarriageReturnAndLineFeedCRLFToolStripMenuItem, Me.NumberOfActiveRASConnectionsRASToolStripMenuItem})
        Me.MacrosToolStripMenuItem.Name = "MacrosToolStripMenuItem"
        Me.MacrosToolStripMenuItem.Text = "&Macros"
        '
        'LogonAndSessionInformationToolStripMenuItem
        '
        Me.LogonAndSessionInformationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentDirectoryCURDIRToolStripMenuItem, Me.HomeDirectoryHOMEToolStripMenuItem, Me.DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem, Me.ServerAndShareNameOfHomeDirectorySHAREToolStripMenuItem, Me.LongNameOfHomeDirectoryLONGHOMENAMEToolStripMenuItem, Me.LogonDomainLDOMAINToolStripMenuItem, Me.DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem, Me.LogonServerLSERVERToolStripMenuItem, Me.CurrentPasswordAgePWAGEToolStripMenuItem, Me.MaximumPasswordAgeMAXPWAGEToolStripMenuItem, Me.CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem, Me.CurrentProcessIsRunningOnTheWOW64SubsystemWOW64ToolStripMenuItem})
        Me.LogonAndSessionInformationToolStripMenuItem.Name = "LogonAndSessionInformationToolStripMenuItem"
        Me.LogonAndSessionInformationToolStripMenuItem.Text = "Logon And Session Information"
        '
        'CurrentDirectoryCURDIRToolStripMenuItem
        '
        Me.CurrentDirectoryCURDIRToolStripMenuItem.Name = "CurrentDirectoryCURDIRToolStripMenuItem"
        Me.CurrentDirectoryCURDIRToolStripMenuItem.Text = "Current directory (CURDIR)"
        '
        'HomeDirectoryHOMEToolStripMenuItem
        '
        Me.HomeDirectoryHOMEToolStripMenuItem.Name = "HomeDirectoryHOMEToolStripMenuItem"
        Me.HomeDirectoryHOMEToolStripMenuItem.Text = "Home directory (HOME)"
        '
        'DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem
        '
        Me.DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem.Name = "DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem"
        Me.DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem.Text = "Drive letter of home directory (HOMEDRIVE)"
        '
        'ServerAndShareNameOfHomeDirectorySHAREToolStripMenuItem
        '
        Me.ServerAndShareNameOfHomeDirectorySHAREToolStripMenuItem.Name = "ServerAndShareNameOfHomeDirectorySHAREToolStripMenuItem"
        Me.ServerAndShareNameOfHomeDirectorySHAREToolStripMenuItem.Text = "Server and share name of home directory (HOMESHR)"
        '
        'LongNameOfHomeDirectoryLONGHOMENAMEToolStripMenuItem
        '
        Me.LongNameOfHomeDirectoryLONGHOMENAMEToolStripMenuItem.Name = "LongNameOfHomeDirectoryLONGHOMENAMEToolStripMenuItem"
        Me.LongNameOfHomeDirectoryLONGHOMENAMEToolStripMenuItem.Text = "Long name of home directory (LONGHOMENAME)"
        '
        'LogonDomainLDOMAINToolStripMenuItem
        '
        Me.LogonDomainLDOMAINToolStripMenuItem.Name = "LogonDomainLDOMAINToolStripMenuItem"
        Me.LogonDomainLDOMAINToolStripMenuItem.Text = "Logon domain (LDOMAIN)"
        '
        'DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem
        '
        Me.DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem.Name = "DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem"
        Me.DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem.Text = "Drive redirected to logonserver logondir (LDRIVE)"
        '
        'LogonServerLSERVERToolStripMenuItem
        '
        Me.LogonServerLSERVERToolStripMenuItem.Name = "LogonServerLSERVERToolStripMenuItem"
        Me.LogonServerLSERVERToolStripMenuItem.Text = "Logon server (LSERVER)"
        '
        'CurrentPasswordAgePWAGEToolStripMenuItem
        '
        Me.CurrentPasswordAgePWAGEToolStripMenuItem.Name = "CurrentPasswordAgePWAGEToolStripMenuItem"
        Me.CurrentPasswordAgePWAGEToolStripMenuItem.Text = "Current password age (PWAGE)"
        '
        'MaximumPasswordAgeMAXPWAGEToolStripMenuItem
        '
        Me.MaximumPasswordAgeMAXPWAGEToolStripMenuItem.Name = "MaximumPasswordAgeMAXPWAGEToolStripMenuItem"
        Me.MaximumPasswordAgeMAXPWAGEToolStripMenuItem.Text = "Maximum password age (MAXPWAGE)"
        '
        'CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem
        '
        Me.CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem.Name = "CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem"
        Me.CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem.Text = "Current session is on a terminal server (TSSESSION)"
        '
        'CurrentProcessIsRunningOnTheWOW64SubsystemWOW64ToolStripMenuItem
        '
        Me.CurrentProcessIsRunningOnTheWOW64SubsystemWOW64ToolStripMenuItem.Name = "CurrentProcessIsRunningOnTheWOW64SubsystemWOW64ToolStripMenuItem"
        Me.CurrentProcessIsRunningOnTheWOW64SubsystemWOW64ToolStripMenuItem.Text = "Current process is running on the WOW64 subsystem (WOW64)"
        '
        'KiXtartInformationToolStripMenuItem
        '
        Me.KiXtartInformationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LastReturnCodeERRORToolStripMenuItem, Me.DescriptionOfLastErrorSERRORToolStripMenuItem, Me.DirectoryWhereKiXtartStartedKIXSTARTToolStripMenuItem, Me.VersionOfKiXtartKIXToolStripMenuItem, Me.KXRPCServerBeingUsedRSERVERToolStripMenuItem, Me.DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem, Me.NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem, Me.IfKiXtartIsRunDuringTheLogonSequenceLOGONToolStripMenuItem})
        Me.KiXtartInformationToolStripMenuItem.Name = "KiXtartInformationToolStripMenuItem"
        Me.KiXtartInformationToolStripMenuItem.Text = "KiXtart Information"
        '
        'LastReturnCodeERRORToolStripMenuItem
        '
        Me.LastReturnCodeERRORToolStripMenuItem.Name = "LastReturnCodeERRORToolStripMenuItem"
        Me.LastReturnCodeERRORToolStripMenuItem.Text = "Last return code (ERROR)"
        '
        'DescriptionOfLastErrorSERRORToolStripMenuItem
        '
        Me.DescriptionOfLastErrorSERRORToolStripMenuItem.Name = "DescriptionOfLastErrorSERRORToolStripMenuItem"
        Me.DescriptionOfLastErrorSERRORToolStripMenuItem.Text = "Description of last error (SERROR)"
        '
        'DirectoryWhereKiXtartStartedKIXSTARTToolStripMenuItem
        '
        Me.DirectoryWhereKiXtartStartedKIXSTARTToolStripMenuItem.Name = "DirectoryWhereKiXtartStartedKIXSTARTToolStripMenuItem"
        Me.DirectoryWhereKiXtartStartedKIXSTARTToolStripMenuItem.Text = "Directory where KiXtart started (KIXSTART)"
        '
        'VersionOfKiXtartKIXToolStripMenuItem
        '
        Me.VersionOfKiXtartKIXToolStripMenuItem.Name = "VersionOfKiXtartKIXToolStripMenuItem"
        Me.VersionOfKiXtartKIXToolStripMenuItem.Text = "Version of KiXtart (KIX)"
        '
        'KXRPCServerBeingUsedRSERVERToolStripMenuItem
        '
        Me.KXRPCServerBeingUsedRSERVERToolStripMenuItem.Name = "KXRPCServerBeingUsedRSERVERToolStripMenuItem"
        Me.KXRPCServerBeingUsedRSERVERToolStripMenuItem.Text = "KXRPC server being used (RSERVER)"
        '
        'DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem
        '
        Me.DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem.Name = "DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem"
        Me.DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem.Text = "Directory of current script (SCRIPTDIR)"
        '
        'NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem
        '
        Me.NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem.Name = "NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem"
        Me.NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem.Text = "Name of current script (SCRIPTNAME)"
        '
        'IfKiXtartIsRunDuringTheLogonSequenceLOGONToolStripMenuItem
        '
        Me.IfKiXtartIsRunDuringTheLogonSequenceLOGONToolStripMenuItem.Name = "IfKiXtartIsRunDuringTheLogonSequenceLOGONToolStripMenuItem"
        Me.IfKiXtartIsRunDuringTheLogonSequenceLOGONToolStripMenuItem.Text = "If KiXtart is run during the logon sequence (LOGON)"
        '
        'ComputerInformationToolStripMenuItem
        '
        Me.ComputerInformationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddressOfTheNetworkAdapterADDRESSToolStripMenuItem, Me.IPAddressIPADDRESSxToolStripMenuItem, Me.TCPIPHostNameHOSTNAMEToolStripMenuItem, Me.ComputerNameWKSTAToolStripMenuItem, Me.CPUNameCPUToolStripMenuItem, Me.CPUSpeedMHZToolStripMenuItem, Me.CSDInformationCSDToolStripMenuItem, Me.DomainComputerBelongsToDOMAINToolStripMenuItem, Me.DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem, Me.VersionOfNetworkSoftwareLMToolStripMenuItem, Me.WindowsNTVersionDOSToolStripMenuItem, Me.OperatingSystemINWINToolStripMenuItem, Me.OSBuildNumberBUILDToolStripMenuItem, Me.OSSuitePRODUCTSUITEToolStripMenuItem, Me.OSTypePRODUCTTYPEToolStripMenuItem, Me.OSLanguageSYSLANGToolStripMenuItem, Me.NameOfSiteInWhichSystemResidesSITEToolStripMenuItem})
        Me.ComputerInformationToolStripMenuItem.Name = "ComputerInformationToolStripMenuItem"
        Me.ComputerInformationToolStripMenuItem.Text = "Computer Information"
        '
        'AddressOfTheNetworkAdapterADDRESSToolStripMenuItem
        '
        Me.AddressOfTheNetworkAdapterADDRESSToolStripMenuItem.Name = "AddressOfTheNetworkAdapterADDRESSToolStripMenuItem"
        Me.AddressOfTheNetworkAdapterADDRESSToolStripMenuItem.Text = "Address of the network adapter (ADDRESS)"
        '
        'IPAddressIPADDRESSxToolStripMenuItem
        '
        Me.IPAddressIPADDRESSxToolStripMenuItem.Name = "IPAddressIPADDRESSxToolStripMenuItem"
        Me.IPAddressIPADDRESSxToolStripMenuItem.Text = "IP address (IPADDRESSx)"
        '
        'TCPIPHostNameHOSTNAMEToolStripMenuItem
        '
        Me.TCPIPHostNameHOSTNAMEToolStripMenuItem.Name = "TCPIPHostNameHOSTNAMEToolStripMenuItem"
        Me.TCPIPHostNameHOSTNAMEToolStripMenuItem.Text = "TCPIP host name (HOSTNAME)"
        '
        'ComputerNameWKSTAToolStripMenuItem
        '
        Me.ComputerNameWKSTAToolStripMenuItem.Name = "ComputerNameWKSTAToolStripMenuItem"
        Me.ComputerNameWKSTAToolStripMenuItem.Text = "Computer name (WKSTA)"
        '
        'CPUNameCPUToolStripMenuItem
        '
        Me.CPUNameCPUToolStripMenuItem.Name = "CPUNameCPUToolStripMenuItem"
        Me.CPUNameCPUToolStripMenuItem.Text = "CPU name (CPU)"
        '
        'CPUSpeedMHZToolStripMenuItem
        '
        Me.CPUSpeedMHZToolStripMenuItem.Name = "CPUSpeedMHZToolStripMenuItem"
        Me.CPUSpeedMHZToolStripMenuItem.Text = "CPU speed (MHZ)"
        '
        'CSDInformationCSDToolStripMenuItem
        '
        Me.CSDInformationCSDToolStripMenuItem.Name = "CSDInformationCSDToolStripMenuItem"
        Me.CSDInformationCSDToolStripMenuItem.Text = "CSD information (CSD)"
        '
        'DomainComputerBelongsToDOMAINToolStripMenuItem
        '
        Me.DomainComputerBelongsToDOMAINToolStripMenuItem.Name = "DomainComputerBelongsToDOMAINToolStripMenuItem"
        Me.DomainComputerBelongsToDOMAINToolStripMenuItem.Text = "Domain computer belongs to (DOMAIN)"
        '
        'DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem
        '
        Me.DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem.Name = "DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem"
        Me.DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem.Text = "Directory of network software (LANROOT)"
        '
        'VersionOfNetworkSoftwareLMToolStripMenuItem
        '
        Me.VersionOfNetworkSoftwareLMToolStripMenuItem.Name = "VersionOfNetworkSoftwareLMToolStripMenuItem"
        Me.VersionOfNetworkSoftwareLMToolStripMenuItem.Text = "Version of network software (LM)"
        '
        'WindowsNTVersionDOSToolStripMenuItem
        '
        Me.WindowsNTVersionDOSToolStripMenuItem.Name = "WindowsNTVersionDOSToolStripMenuItem"
        Me.WindowsNTVersionDOSToolStripMenuItem.Text = "Windows NT version (DOS)"
        '
        'OperatingSystemINWINToolStripMenuItem
        '
        Me.OperatingSystemINWINToolStripMenuItem.Name = "OperatingSystemINWINToolStripMenuItem"
        Me.OperatingSystemINWINToolStripMenuItem.Text = "Operating system (INWIN)"
        '
        'OSBuildNumberBUILDToolStripMenuItem
        '
        Me.OSBuildNumberBUILDToolStripMenuItem.Name = "OSBuildNumberBUILDToolStripMenuItem"
        Me.OSBuildNumberBUILDToolStripMenuItem.Text = "OS build number (BUILD)"
        '
        'OSSuitePRODUCTSUITEToolStripMenuItem
        '
        Me.OSSuitePRODUCTSUITEToolStripMenuItem.Name = "OSSuitePRODUCTSUITEToolStripMenuItem"
        Me.OSSuitePRODUCTSUITEToolStripMenuItem.Text = "OS suite (PRODUCTSUITE)"
        '
        'OSTypePRODUCTTYPEToolStripMenuItem
        '
        Me.OSTypePRODUCTTYPEToolStripMenuItem.Name = "OSTypePRODUCTTYPEToolStripMenuItem"
        Me.OSTypePRODUCTTYPEToolStripMenuItem.Text = "OS type (PRODUCTTYPE)"
        '
        'OSLanguageSYSLANGToolStripMenuItem
        '
        Me.OSLanguageSYSLANGToolStripMenuItem.Name = "OSLanguageSYSLANGToolStripMenuItem"
        Me.OSLanguageSYSLANGToolStripMenuItem.Text = "OS language (SYSLANG)"
        '
        'NameOfSiteInWhichSystemResidesSITEToolStripMenuItem
        '
        Me.NameOfSiteInWhichSystemResidesSITEToolStripMenuItem.Name = "NameOfSiteInWhichSystemResidesSITEToolStripMenuItem"
        Me.NameOfSiteInWhichSystemResidesSITEToolStripMenuItem.Text = "Name of site in which system resides (SITE)"
        '
        'TimeAndDateToolStripMenuItem
        '
        Me.TimeAndDateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentTimeTIMEToolStripMenuItem, Me.CurrentDateDATEToolStripMenuItem, Me.CurrentYearYEARToolStripMenuItem, Me.CurrentMillisecondsMSECSToolStripMenuItem, Me.DayOfTheWeekDAYToolStripMenuItem, Me.DayOfTheMonthMDAYNOToolStripMenuItem, Me.DaysSinceSundayWDAYNOToolStripMenuItem, Me.DaysSinceJanuary1stYDAYNOToolStripMenuItem, Me.NameOfTheMonthMONTHToolStripMenuItem, Me.MonthsSinceJanuaryMONTHNOToolStripMenuItem, Me.MillisecondsSinceSystemStartedTICKSToolStripMenuItem})
        Me.TimeAndDateToolStripMenuItem.Name = "TimeAndDateToolStripMenuItem"
        Me.TimeAndDateToolStripMenuItem.Text = "Time And Date"
        '
        'CurrentTimeTIMEToolStripMenuItem
        '
        Me.CurrentTimeTIMEToolStripMenuItem.Name = "CurrentTimeTIMEToolStripMenuItem"
        Me.CurrentTimeTIMEToolStripMenuItem.Text = "Current time (TIME)"
        '
        'CurrentDateDATEToolStripMenuItem
        '
        Me.CurrentDateDATEToolStripMenuItem.Name = "CurrentDateDATEToolStripMenuItem"
        Me.CurrentDateDATEToolStripMenuItem.Text = "Current date (DATE)"
        '
        'CurrentYearYEARToolStripMenuItem
        '
        Me.CurrentYearYEARToolStripMenuItem.Name = "CurrentYearYEARToolStripMenuItem"
        Me.CurrentYearYEARToolStripMenuItem.Text = "Current year (YEAR)"
        '
        'CurrentMillisecondsMSECSToolStripMenuItem
        '
        Me.CurrentMillisecondsMSECSToolStripMenuItem.Name = "CurrentMillisecondsMSECSToolStripMenuItem"
        Me.CurrentMillisecondsMSECSToolStripMenuItem.Text = "Current milliseconds (MSECS)"
        '
        'DayOfTheWeekDAYToolStripMenuItem
        '
        Me.DayOfTheWeekDAYToolStripMenuItem.Name = "DayOfTheWeekDAYToolStripMenuItem"
        Me.DayOfTheWeekDAYToolStripMenuItem.Text = "Day of the week (DAY)"
        '
        'DayOfTheMonthMDAYNOToolStripMenuItem
        '
        Me.DayOfTheMonthMDAYNOToolStripMenuItem.Name = "DayOfTheMonthMDAYNOToolStripMenuItem"
        Me.DayOfTheMonthMDAYNOToolStripMenuItem.Text = "Day of the month (MDAYNO)"
        '
        'DaysSinceSundayWDAYNOToolStripMenuItem
        '
        Me.DaysSinceSundayWDAYNOToolStripMenuItem.Name = "DaysSinceSundayWDAYNOToolStripMenuItem"
        Me.DaysSinceSundayWDAYNOToolStripMenuItem.Text = "Days since Sunday (WDAYNO)"
        '
        'DaysSinceJanuary1stYDAYNOToolStripMenuItem
        '
        Me.DaysSinceJanuary1stYDAYNOToolStripMenuItem.Name = "DaysSinceJanuary1stYDAYNOToolStripMenuItem"
        Me.DaysSinceJanuary1stYDAYNOToolStripMenuItem.Text = "Days since January 1st (YDAYNO)"
        '
        'NameOfTheMonthMONTHToolStripMenuItem
        '
        Me.NameOfTheMonthMONTHToolStripMenuItem.Name = "NameOfTheMonthMONTHToolStripMenuItem"
        Me.NameOfTheMonthMONTHToolStripMenuItem.Text = "Name of the month (MONTH)"
        '
        'MonthsSinceJanuaryMONTHNOToolStripMenuItem
        '
        Me.MonthsSinceJanuaryMONTHNOToolStripMenuItem.Name = "MonthsSinceJanuaryMONTHNOToolStripMenuItem"
        Me.MonthsSinceJanuaryMONTHNOToolStripMenuItem.Text = "Months since January (MONTHNO)"
        '
        'MillisecondsSinceSystemStartedTICKSToolStripMenuItem
        '
        Me.MillisecondsSinceSystemStartedTICKSToolStripMenuItem.Name = "MillisecondsSinceSystemStartedTICKSToolStripMenuItem"
        Me.MillisecondsSinceSystemStartedTICKSToolStripMenuItem.Text = "Milliseconds since system started (TICKS)"
        '
        'CurrentUserInformationToolStripMenuItem
        '
        Me.CurrentUserInformationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FullNameFULLNAMEToolStripMenuItem, Me.SelectedLanguageUSERLANGToolStripMenuItem, Me.SecurityIDSIDToolStripMenuItem, Me.WindowsUserIDWUSERIDToolStripMenuItem, Me.WindowsNTUserIDUSERIDToolStripMenuItem, Me.PrimaryGroupPRIMARYGROUPToolStripMenuItem, Me.PrivilegeLevelPRIVToolStripMenuItem, Me.CommentCOMMENTToolStripMenuItem})
        Me.CurrentUserInformationToolStripMenuItem.Name = "CurrentUserInformationToolStripMenuItem"
        Me.CurrentUserInformationToolStripMenuItem.Text = "Current User Information"
        '
        'FullNameFULLNAMEToolStripMenuItem
        '
        Me.FullNameFULLNAMEToolStripMenuItem.Name = "FullNameFULLNAMEToolStripMenuItem"
        Me.FullNameFULLNAMEToolStripMenuItem.Text = "Full name (FULLNAME)"
        '
        'SelectedLanguageUSERLANGToolStripMenuItem
        '
        Me.SelectedLanguageUSERLANGToolStripMenuItem.Name = "SelectedLanguageUSERLANGToolStripMenuItem"
        Me.SelectedLanguageUSERLANGToolStripMenuItem.Text = "Selected language (USERLANG)"
        '
        'SecurityIDSIDToolStripMenuItem
        '
        Me.SecurityIDSIDToolStripMenuItem.Name = "SecurityIDSIDToolStripMenuItem"
        Me.SecurityIDSIDToolStripMenuItem.Text = "Security ID (SID)"
        '
        'WindowsUserIDWUSERIDToolStripMenuItem
        '
        Me.WindowsUserIDWUSERIDToolStripMenuItem.Name = "WindowsUserIDWUSERIDToolStripMenuItem"
        Me.WindowsUserIDWUSERIDToolStripMenuItem.Text = "Windows user ID (WUSERID)"
        '
        'WindowsNTUserIDUSERIDToolStripMenuItem
        '
        Me.WindowsNTUserIDUSERIDToolStripMenuItem.Name = "WindowsNTUserIDUSERIDToolStripMenuItem"
        Me.WindowsNTUserIDUSERIDToolStripMenuItem.Text = "Windows NT user ID (USERID)"
        '
        'PrimaryGroupPRIMARYGROUPToolStripMenuItem
        '
        Me.PrimaryGroupPRIMARYGROUPToolStripMenuItem.Name = "PrimaryGroupPRIMARYGROUPToolStripMenuItem"
        Me.PrimaryGroupPRIMARYGROUPToolStripMenuItem.Text = "Primary group (PRIMARYGROUP)"
        '
        'PrivilegeLevelPRIVToolStripMenuItem
        '
        Me.PrivilegeLevelPRIVToolStripMenuItem.Name = "PrivilegeLevelPRIVToolStripMenuItem"
        Me.PrivilegeLevelPRIVToolStripMenuItem.Text = "Privilege level (PRIV)"
        '
        'CommentCOMMENTToolStripMenuItem
        '
        Me.CommentCOMMENTToolStripMenuItem.Name = "CommentCOMMENTToolStripMenuItem"
        Me.CommentCOMMENTToolStripMenuItem.Text = "Comment (COMMENT)"
        '
        'CarriageReturnAndLineFeedCRLFToolStripMenuItem
        '
        Me.CarriageReturnAndLineFeedCRLFToolStripMenuItem.Name = "CarriageReturnAndLineFeedCRLFToolStripMenuItem"
        Me.CarriageReturnAndLineFeedCRLFToolStripMenuItem.Text = "Carriage return and line feed (CRLF)"
        '
        'NumberOfActiveRASConnectionsRASToolStripMenuItem
        '
        Me.NumberOfActiveRASConnectionsRASToolStripMenuItem.Name = "NumberOfActiveRASConnectionsRASToolStripMenuItem"
        Me.NumberOfActiveRASConnectionsRASToolStripMenuItem.Text = "Number of active RAS connections (RAS)"
        '
        'InsertWizardsToolStripMenuItem
        '
        Me.InsertWizardsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MessageBoxToolStripMenuItem, Me.DriveMappingToolStripMenuItem, Me.LoginBannerToolStripMenuItem, Me.ToolStripSeparator23, Me.ScriptHeaderToolStripMenuItem, Me.RegistryAccessToolStripMenuItem})
        Me.InsertWizardsToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconInsertWizards
        Me.InsertWizardsToolStripMenuItem.Name = "InsertWizardsToolStripMenuItem"
        Me.InsertWizardsToolStripMenuItem.Text = "Insert &Wizards"
        '
        'MessageBoxToolStripMenuItem
        '
        Me.MessageBoxToolStripMenuItem.Name = "MessageBoxToolStripMenuItem"
        Me.MessageBoxToolStripMenuItem.Text = "&Message Box..."
        '
        'DriveMappingToolStripMenuItem
        '
        Me.DriveMappingToolStripMenuItem.Name = "DriveMappingToolStripMenuItem"
        Me.DriveMappingToolStripMenuItem.Text = "&Drive Mapping..."
        '
        'LoginBannerToolStripMenuItem
        '
        Me.LoginBannerToolStripMenuItem.Name = "LoginBannerToolStripMenuItem"
        Me.LoginBannerToolStripMenuItem.Text = "&Login Banner..."
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        '
        'ScriptHeaderToolStripMenuItem
        '
        Me.ScriptHeaderToolStripMenuItem.Name = "ScriptHeaderToolStripMenuItem"
        Me.ScriptHeaderToolStripMenuItem.Text = "&Script Header..."
        '
        'RegistryAccessToolStripMenuItem
        '
        Me.RegistryAccessToolStripMenuItem.Name = "RegistryAccessToolStripMenuItem"
        Me.RegistryAccessToolStripMenuItem.Text = "&Registry Access..."
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        '
        'TodaysDateTimeToolStripMenuItem
        '
        Me.TodaysDateTimeToolStripMenuItem.Name = "TodaysDateTimeToolStripMenuItem"
        Me.TodaysDateTimeToolStripMenuItem.Text = "&Today's Date/Time"
        '
        'TextFromAFileToolStripMenuItem
        '
        Me.TextFromAFileToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconInsertFromFile
        Me.TextFromAFileToolStripMenuItem.Name = "TextFromAFileToolStripMenuItem"
        Me.TextFromAFileToolStripMenuItem.Text = "Text From A &File..."
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearMRUListToolStripMenuItem, Me.DisplayLineNumbersToolStripMenuItem, Me.WordWrapToolStripMenuItem, Me.ToolStripSeparator15, Me.OptionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'ClearMRUListToolStripMenuItem
        '
        Me.ClearMRUListToolStripMenuItem.Name = "ClearMRUListToolStripMenuItem"
        Me.ClearMRUListToolStripMenuItem.Text = "&Clear MRU List"
        '
        'DisplayLineNumbersToolStripMenuItem
        '
        Me.DisplayLineNumbersToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconLineNumbers
        Me.DisplayLineNumbersToolStripMenuItem.Name = "DisplayLineNumbersToolStripMenuItem"
        Me.DisplayLineNumbersToolStripMenuItem.Text = "Display &Line Numbers"
        '
        'WordWrapToolStripMenuItem
        '
        Me.WordWrapToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconWordWrap
        Me.WordWrapToolStripMenuItem.Name = "WordWrapToolStripMenuItem"
        Me.WordWrapToolStripMenuItem.Text = "&Word Wrap"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconOptions
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Text = "&Options..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.TipOfTheDayToolStripMenuItem, Me.ToolStripSeparator13, Me.SubmitBugOrFeedbackToolStripMenuItem, Me.MakeADonationToolStripMenuItem, Me.ToolStripSeparator14, Me.AboutKixtarterToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconHelp
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'TipOfTheDayToolStripMenuItem
        '
        Me.TipOfTheDayToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconTipoftheDay
        Me.TipOfTheDayToolStripMenuItem.Name = "TipOfTheDayToolStripMenuItem"
        Me.TipOfTheDayToolStripMenuItem.Text = "&Tip Of The Day..."
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        '
        'SubmitBugOrFeedbackToolStripMenuItem
        '
        Me.SubmitBugOrFeedbackToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconSubmitBug
        Me.SubmitBugOrFeedbackToolStripMenuItem.Name = "SubmitBugOrFeedbackToolStripMenuItem"
        Me.SubmitBugOrFeedbackToolStripMenuItem.Text = "&Submit Bug Or Feedback"
        '
        'MakeADonationToolStripMenuItem
        '
        Me.MakeADonationToolStripMenuItem.Name = "MakeADonationToolStripMenuItem"
        Me.MakeADonationToolStripMenuItem.Text = "Make A &Donation"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        '
        'AboutKixtarterToolStripMenuItem
        '
        Me.AboutKixtarterToolStripMenuItem.Name = "AboutKixtarterToolStripMenuItem"
        Me.AboutKixtarterToolStripMenuItem.Text = "&About Kixtarter..."
        '
        'ContextMenuUndoToolStripMenuItem
        '
        Me.ContextMenuUndoToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarUndo
        Me.ContextMenuUndoToolStripMenuItem.Name = "ContextMenuUndoToolStripMenuItem"
        Me.ContextMenuUndoToolStripMenuItem.Text = "Undo"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'ContextMenuCutToolStripMenuItem
        '
        Me.ContextMenuCutToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarCut
        Me.ContextMenuCutToolStripMenuItem.Name = "ContextMenuCutToolStripMenuItem"
        Me.ContextMenuCutToolStripMenuItem.Text = "Cut"
        '
        'ContextMenuCopyToolStripMenuItem
        '
        Me.ContextMenuCopyToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarCopy
        Me.ContextMenuCopyToolStripMenuItem.Name = "ContextMenuCopyToolStripMenuItem"
        Me.ContextMenuCopyToolStripMenuItem.Text = "Copy"
        '
        'ContextMenuCopyAsToolStripMenuItem
        '
        Me.ContextMenuCopyAsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContextMenuHTMLToolStripMenuItem, Me.ContextMenuPlainTextToolStripMenuItem})
        Me.ContextMenuCopyAsToolStripMenuItem.Name = "ContextMenuCopyAsToolStripMenuItem"
        Me.ContextMenuCopyAsToolStripMenuItem.Text = "Copy As"
        '
        'ContextMenuHTMLToolStripMenuItem
        '
        Me.ContextMenuHTMLToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContextMenuStraightHTMLToolStripMenuItem, Me.ContextMenuSingleCelledTableToolStripMenuItem})
        Me.ContextMenuHTMLToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconHTML
        Me.ContextMenuHTMLToolStripMenuItem.Name = "ContextMenuHTMLToolStripMenuItem"
        Me.ContextMenuHTMLToolStripMenuItem.Text = "HTML"
        '
        'ContextMenuStraightHTMLToolStripMenuItem
        '
        Me.ContextMenuStraightHTMLToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconHTML
        Me.ContextMenuStraightHTMLToolStripMenuItem.Name = "ContextMenuStraightHTMLToolStripMenuItem"
        Me.ContextMenuStraightHTMLToolStripMenuItem.Text = "Straight HTML"
        '
        'ContextMenuSingleCelledTableToolStripMenuItem
        '
        Me.ContextMenuSingleCelledTableToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconHTMLinTable
        Me.ContextMenuSingleCelledTableToolStripMenuItem.Name = "ContextMenuSingleCelledTableToolStripMenuItem"
        Me.ContextMenuSingleCelledTableToolStripMenuItem.Text = "Single Celled Table"
        '
        'ContextMenuPlainTextToolStripMenuItem
        '
        Me.ContextMenuPlainTextToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.MenuIconPlainText
        Me.ContextMenuPlainTextToolStripMenuItem.Name = "ContextMenuPlainTextToolStripMenuItem"
        Me.ContextMenuPlainTextToolStripMenuItem.Text = "Plain Text"
        '
        'ContextMenuPasteToolStripMenuItem
        '
        Me.ContextMenuPasteToolStripMenuItem.Image = Global.Kixtarter.My.Resources.Resources.ToolbarPaste
        Me.ContextMenuPasteToolStripMenuItem.Name = "ContextMenuPasteToolStripMenuItem"
        Me.ContextMenuPasteToolStripMenuItem.Text = "Paste"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'ContextMenuSelectAllToolStripMenuItem
        '
        Me.ContextMenuSelectAllToolStripMenuItem.Name = "ContextMenuSelectAllToolStripMenuItem"
        Me.ContextMenuSelectAllToolStripMenuItem.Text = "Select All"
        '
        'ToolbarOnMainForm
        '
        Me.ToolbarOnMainForm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStripSeparator1, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.ToolStripSeparator2, Me.FindToolStripButton, Me.ToolStripSeparator3, Me.UndoToolStripButton, Me.RedoToolStripButton, Me.ToolStripSeparator4, Me.IndentToolStripButton, Me.OutdentToolStripButton, Me.ToolStripSeparator5, Me.CommentToolStripButton, Me.UncommentToolStripButton, Me.LineColumnToolStripLabel, Me.ToolStripLabel2, Me.GoToLineNumberToolStripTextBox, Me.ToolStripLabel1, Me.FindToolStripTextBox})
        Me.ToolbarOnMainForm.Location = New System.Drawing.Point(0, 24)
        Me.ToolbarOnMainForm.Name = "ToolbarOnMainForm"
        Me.ToolbarOnMainForm.Size = New System.Drawing.Size(792, 25)
        Me.ToolbarOnMainForm.TabIndex = 1
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = Global.Kixtarter.My.Resources.Resources.ToolbarNew
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "New"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = Global.Kixtarter.My.Resources.Resources.ToolbarOpen
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = Global.Kixtarter.My.Resources.Resources.ToolbarSave
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'CutToolStripButton
        '
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Image = Global.Kixtarter.My.Resources.Resources.ToolbarCut
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CutToolStripButton.Text = "Cut"
        '
        'CopyToolStripButton
        '
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Image = Global.Kixtarter.My.Resources.Resources.ToolbarCopy
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CopyToolStripButton.Text = "Copy"
        '
        'PasteToolStripButton
        '
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Image = Global.Kixtarter.My.Resources.Resources.ToolbarPaste
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PasteToolStripButton.Text = "Paste"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'FindToolStripButton
        '
        Me.FindToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FindToolStripButton.Image = Global.Kixtarter.My.Resources.Resources.ToolbarFind
        Me.FindToolStripButton.Name = "FindToolStripButton"
        Me.FindToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FindToolStripButton.Text = "Find"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'UndoToolStripButton
        '
        Me.UndoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UndoToolStripButton.Image = Global.Kixtarter.My.Resources.Resources.ToolbarUndo
        Me.UndoToolStripButton.Name = "UndoToolStripButton"
        Me.UndoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.UndoToolStripButton.Text = "Undo"
        '
        'RedoToolStripButton
        '
        Me.RedoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RedoToolStripButton.Image = Global.Kixtarter.My.Resources.Resources.ToolbarRedo
        Me.RedoToolStripButton.Name = "RedoToolStripButton"
        Me.RedoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.RedoToolStripButton.Text = "Redo"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'IndentToolStripButton
        '
        Me.IndentToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.IndentToolStripButton.Image = Global.Kixtarter.My.Resources.Resources.ToolbarIndent
        Me.IndentToolStripButton.Name = "IndentToolStripButton"
        Me.IndentToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.IndentToolStripButton.Text = "Indent"
        '
        'OutdentToolStripButton
        '
        Me.OutdentToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OutdentToolStripButton.Image = Global.Kixtarter.My.Resources.Resources.ToolbarOutdent
        Me.OutdentToolStripButton.Name = "OutdentToolStripButton"
        Me.OutdentToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OutdentToolStripButton.Text = "Outdent"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'CommentToolStripButton
        '
        Me.CommentToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CommentToolStripButton.Image = Global.Kixtarter.My.Resources.Resources.ToolbarComment
        Me.CommentToolStripButton.Name = "CommentToolStripButton"
        Me.CommentToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CommentToolStripButton.Text = "Comment"
        '
        'UncommentToolStripButton
        '
        Me.UncommentToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UncommentToolStripButton.Image = Global.Kixtarter.My.Resources.Resources.ToolbarUncomment
        Me.UncommentToolStripButton.Name = "UncommentToolStripButton"
        Me.UncommentToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.UncommentToolStripButton.Text = "Uncomment"
        '
        'LineColumnToolStripLabel
        '
        Me.LineColumnToolStripLabel.Name = "LineColumnToolStripLabel"
        Me.LineColumnToolStripLabel.Size = New System.Drawing.Size(80, 22)
        Me.LineColumnToolStripLabel.Text = "Ln 0, Col 0"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripLabel2.Text = "Go to line:"
        '
        'GoToLineNumberToolStripTextBox
        '
        Me.GoToLineNumberToolStripTextBox.Name = "GoToLineNumberToolStripTextBox"
        Me.GoToLineNumberToolStripTextBox.Size = New System.Drawing.Size(50, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripLabel1.Text = "Find:"
        '
        'FindToolStripTextBox
        '
        Me.FindToolStripTextBox.Name = "FindToolStripTextBox"
        Me.FindToolStripTextBox.Size = New System.Drawing.Size(120, 25)
        ' Mono lays a ToolStripTextBox out as wide as its hosted TextBox, which it makes 1 px wide;
        ' a minimum width on the hosted box keeps the width given here.
        For Each box As System.Windows.Forms.ToolStripTextBox In {Me.GoToLineNumberToolStripTextBox, Me.FindToolStripTextBox}
            box.TextBox.MinimumSize = New System.Drawing.Size(box.Width, 0)
        Next
        '
        'StatusStriponFormMain
        '
        Me.StatusStriponFormMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileName, Me.CapsLockIndicator, Me.NumberLockIndicator, Me.OverwriteIndicator, Me.CurrentDate, Me.FileStatus})
        Me.StatusStriponFormMain.Location = New System.Drawing.Point(0, 544)
        Me.StatusStriponFormMain.Name = "StatusStriponFormMain"
        Me.StatusStriponFormMain.Size = New System.Drawing.Size(792, 22)
        Me.StatusStriponFormMain.TabIndex = 3
        '
        'FileName
        '
        Me.FileName.Name = "FileName"
        Me.FileName.Spring = True
        Me.FileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CapsLockIndicator
        '
        Me.CapsLockIndicator.Name = "CapsLockIndicator"
        Me.CapsLockIndicator.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.CapsLockIndicator.Size = New System.Drawing.Size(40, 17)
        '
        'NumberLockIndicator
        '
        Me.NumberLockIndicator.Name = "NumberLockIndicator"
        Me.NumberLockIndicator.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.NumberLockIndicator.Size = New System.Drawing.Size(40, 17)
        '
        'OverwriteIndicator
        '
        Me.OverwriteIndicator.Name = "OverwriteIndicator"
        Me.OverwriteIndicator.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.OverwriteIndicator.Size = New System.Drawing.Size(40, 17)
        '
        'CurrentDate
        '
        Me.CurrentDate.Name = "CurrentDate"
        Me.CurrentDate.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.CurrentDate.Size = New System.Drawing.Size(70, 17)
        '
        'FileStatus
        '
        Me.FileStatus.Name = "FileStatus"
        Me.FileStatus.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.FileStatus.Size = New System.Drawing.Size(120, 17)
        '
        'ContextMenuStripForRichTextBox
        '
        Me.ContextMenuStripForRichTextBox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContextMenuUndoToolStripMenuItem, Me.ToolStripSeparator6, Me.ContextMenuCutToolStripMenuItem, Me.ContextMenuCopyToolStripMenuItem, Me.ContextMenuCopyAsToolStripMenuItem, Me.ContextMenuPasteToolStripMenuItem, Me.ToolStripSeparator7, Me.ContextMenuSelectAllToolStripMenuItem})
        Me.ContextMenuStripForRichTextBox.Name = "ContextMenuStripForRichTextBox"
        Me.ContextMenuStripForRichTextBox.Size = New System.Drawing.Size(153, 148)
        '
        'TimerForStatusBar
        '
        Me.TimerForStatusBar.Enabled = True
        Me.TimerForStatusBar.Interval = 250
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ScriptRichTextBox)
        Me.Panel1.Controls.Add(Me.myLineNumberingLabel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 495)
        Me.Panel1.TabIndex = 2
        '
        'ScriptRichTextBox
        '
        Me.ScriptRichTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScriptRichTextBox.Location = New System.Drawing.Point(40, 0)
        Me.ScriptRichTextBox.Name = "ScriptRichTextBox"
        Me.ScriptRichTextBox.Size = New System.Drawing.Size(752, 495)
        Me.ScriptRichTextBox.TabIndex = 0
        Me.ScriptRichTextBox.Text = ""
        '
        'myLineNumberingLabel
        '
        Me.myLineNumberingLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.myLineNumberingLabel.Location = New System.Drawing.Point(0, 0)
        Me.myLineNumberingLabel.Name = "myLineNumberingLabel"
        Me.myLineNumberingLabel.Padding = New System.Windows.Forms.Padding(0, 1, 2, 0)
        Me.myLineNumberingLabel.Size = New System.Drawing.Size(40, 495)
        Me.myLineNumberingLabel.TabIndex = 1
        Me.myLineNumberingLabel.Text = "1"
        Me.myLineNumberingLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolbarOnMainForm)
        Me.Controls.Add(Me.StatusStriponFormMain)
        Me.Controls.Add(Me.MenuStriponMainForm)
        Me.MainMenuStrip = Me.MenuStriponMainForm
        Me.Name = "MainForm"
        Me.Text = "Kixtarter - KiXtart Script Editor"
        Me.MenuStriponMainForm.ResumeLayout(False)
        Me.MenuStriponMainForm.PerformLayout()
        Me.ToolbarOnMainForm.ResumeLayout(False)
        Me.ToolbarOnMainForm.PerformLayout()
        Me.StatusStriponFormMain.ResumeLayout(False)
        Me.StatusStriponFormMain.PerformLayout()
        Me.ContextMenuStripForRichTextBox.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
