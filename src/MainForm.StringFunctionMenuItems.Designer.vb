Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckForKeyboardInputKBHITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayAMessageBoxMESSAGEBOXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StringsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertASpecialCharacterCHRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchAnArrayForAnExpressionASCANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetNumericTypeOfVariableVARTYPEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnExpressionToDoubleCDBLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnExpressionToIntegerCINTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnExpressionToStringCSTRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AStringToLowercaseLCASEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AStringToUppercaseUCASEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADecimalToHexadecimalDECTOHEXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AFractionToIntegerRoundedUpFIXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AFractionToIntegerRoundedDownINTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitAStringIntoAArraySPLITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ASCIICodeOfACharacterASCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JoinStringsInArrayJOINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LengthOfAStringLENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CharactersFromLeftOfStringLEFTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CharactersFromRightOfStringRIGHTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StripLeadingSpacesFromStringLTRIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StripTrailingSpacesFromStringRTRIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ValueOfAStringVALToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetPartOfAStringSUBSTRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindAStringINSTRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CallFunctionOLECALLFUNCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
