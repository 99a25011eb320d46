Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents CallProcedureOLECALLPROCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddKeyADDKEYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveKeySAVEKEYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteKeyDELKEYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteValueDELVALUEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteKeyAndSubkeysDELTREEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnumerateKeyENUMKEYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetKeyNameENUMVALUEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckIfKeyExistsEXISTKEYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckIfKeyExistsKEYEXISTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadHiveLOADHIVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnloadHiveUNLOADHIVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadKeyLOADKEYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadTypeREADTYPEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadValueREADVALUEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteValueWRITEVALUEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindAStringInReverseINSTRREVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbsoluteValueOfANumberABSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoundANumberToXDecimalPlacesROUNDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReturnARandomNumberRNDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReturnASeededRandomNumberSRNDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormatANumberFORMATNUMBERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateObjectOLECREATEOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnumerateObjectOLEENUMOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetObjectOLEGETOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetPropertyOLEGETPROPERTYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetSubObjectOLEGETSUBOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PutPropertyOLEPUTPROPERTYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReleaseObjectOLERELEASEOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetWallpaperSETWALLPAPERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetKiXtartOptionsSETOPTIONSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
