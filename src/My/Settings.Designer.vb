Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoSaveOnExit() As Boolean
            Get
                Return CType(Me("AutoSaveOnExit"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoSaveOnExit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoSaveOnOpen() As Boolean
            Get
                Return CType(Me("AutoSaveOnOpen"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoSaveOnOpen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Green")> _
        Public Property ColorComments() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorComments"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("ColorComments") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Blue")> _
        Public Property ColorCommands() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorCommands"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("ColorCommands") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Purple")> _
        Public Property ColorFunctions() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorFunctions"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("ColorFunctions") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("DarkOrange")> _
        Public Property ColorMacros() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorMacros"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("ColorMacros") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")> _
        Public Property ColorVariables() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorVariables"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("ColorVariables") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Gray")> _
        Public Property ColorStrings() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorStrings"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("ColorStrings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Maroon")> _
        Public Property ColorOperators() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorOperators"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("ColorOperators") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("466")> _
        Public Property Compatibility() As Integer
            Get
                Return CType(Me("Compatibility"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Compatibility") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DebugAutoSaveOnDebug() As Boolean
            Get
                Return CType(Me("DebugAutoSaveOnDebug"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DebugAutoSaveOnDebug") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DebugClearInfo() As Boolean
            Get
                Return CType(Me("DebugClearInfo"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DebugClearInfo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DebugFSwitch() As Boolean
            Get
                Return CType(Me("DebugFSwitch"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DebugFSwitch") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DebugISwitch() As Boolean
            Get
                Return CType(Me("DebugISwitch"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DebugISwitch") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DebugUSwitch() As Boolean
            Get
                Return CType(Me("DebugUSwitch"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DebugUSwitch") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DebugUseTempFiles() As Boolean
            Get
                Return CType(Me("DebugUseTempFiles"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DebugUseTempFiles") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DebugKiXtartLocation() As String
            Get
                Return CType(Me("DebugKiXtartLocation"), String)
            End Get
            Set(ByVal value As String)
                Me("DebugKiXtartLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DebugLastTempFileName() As String
            Get
                Return CType(Me("DebugLastTempFileName"), String)
            End Get
            Set(ByVal value As String)
                Me("DebugLastTempFileName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DonateLinkClicked() As Boolean
            Get
                Return CType(Me("DonateLinkClicked"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DonateLinkClicked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ForceConversionOfSpacesInHTML() As Boolean
            Get
                Return CType(Me("ForceConversionOfSpacesInHTML"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ForceConversionOfSpacesInHTML") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property FormattingAutoNest() As Boolean
            Get
                Return CType(Me("FormattingAutoNest"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FormattingAutoNest") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("TAB")> _
        Public Property FormattingAutoNestAmount() As String
            Get
                Return CType(Me("FormattingAutoNestAmount"), String)
            End Get
            Set(ByVal value As String)
                Me("FormattingAutoNestAmount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property FormattingConvertCommandsAndFunctions() As Boolean
            Get
                Return CType(Me("FormattingConvertCommandsAndFunctions"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FormattingConvertCommandsAndFunctions") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property FormattingConvertMacros() As Boolean
            Get
                Return CType(Me("FormattingConvertMacros"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FormattingConvertMacros") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property FormattingItalicizeComments() As Boolean
            Get
                Return CType(Me("FormattingItalicizeComments"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FormattingItalicizeComments") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property GeneralAddFavoritesToMRU() As Boolean
            Get
                Return CType(Me("GeneralAddFavoritesToMRU"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("GeneralAddFavoritesToMRU") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property GeneralAlphabatizeLables() As Boolean
            Get
                Return CType(Me("GeneralAlphabatizeLables"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("GeneralAlphabatizeLables") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4")> _
        Public Property GeneralFindLinesToDisplay() As Integer
            Get
                Return CType(Me("GeneralFindLinesToDisplay"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("GeneralFindLinesToDisplay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property GeneralFindMultipleLines() As Boolean
            Get
                Return CType(Me("GeneralFindMultipleLines"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("GeneralFindMultipleLines") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Courier New, 9.75pt")> _
        Public Property GeneralFont() As Global.System.Drawing.Font
            Get
                Return CType(Me("GeneralFont"), Global.System.Drawing.Font)
            End Get
            Set(ByVal value As Global.System.Drawing.Font)
                Me("GeneralFont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property GeneralLineNumbering() As Boolean
            Get
                Return CType(Me("GeneralLineNumbering"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("GeneralLineNumbering") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("8")> _
        Public Property GeneralMRUSize() As Integer
            Get
                Return CType(Me("GeneralMRUSize"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("GeneralMRUSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("600")> _
        Public Property GeneralMainFormHeight() As Integer
            Get
                Return CType(Me("GeneralMainFormHeight"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("GeneralMainFormHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("800")> _
        Public Property GeneralMainFormWidth() As Integer
            Get
                Return CType(Me("GeneralMainFormWidth"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("GeneralMainFormWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property GeneralShowTipsAtStartup() As Boolean
            Get
                Return CType(Me("GeneralShowTipsAtStartup"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("GeneralShowTipsAtStartup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Normal")> _
        Public Property GeneralWindowState() As Global.System.Windows.Forms.FormWindowState
            Get
                Return CType(Me("GeneralWindowState"), Global.System.Windows.Forms.FormWindowState)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.FormWindowState)
                Me("GeneralWindowState") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property GeneralWordWrap() As Boolean
            Get
                Return CType(Me("GeneralWordWrap"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("GeneralWordWrap") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property HTMLExportAddCR() As Boolean
            Get
                Return CType(Me("HTMLExportAddCR"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("HTMLExportAddCR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property HTMLExportAddTitle() As Boolean
            Get
                Return CType(Me("HTMLExportAddTitle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("HTMLExportAddTitle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property HTMLExportDefaultFontName() As Boolean
            Get
                Return CType(Me("HTMLExportDefaultFontName"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("HTMLExportDefaultFontName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property HTMLExportDefaultFontSize() As Boolean
            Get
                Return CType(Me("HTMLExportDefaultFontSize"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("HTMLExportDefaultFontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property HTMLExportExecuteAfterExport() As Boolean
            Get
                Return CType(Me("HTMLExportExecuteAfterExport"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("HTMLExportExecuteAfterExport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property HTMLExportFullHeader() As Boolean
            Get
                Return CType(Me("HTMLExportFullHeader"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("HTMLExportFullHeader") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU0() As String
            Get
                Return CType(Me("MRU0"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU1() As String
            Get
                Return CType(Me("MRU1"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU2() As String
            Get
                Return CType(Me("MRU2"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU3() As String
            Get
                Return CType(Me("MRU3"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU4() As String
            Get
                Return CType(Me("MRU4"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU5() As String
            Get
                Return CType(Me("MRU5"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU6() As String
            Get
                Return CType(Me("MRU6"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU7() As String
            Get
                Return CType(Me("MRU7"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU8() As String
            Get
                Return CType(Me("MRU8"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU9() As String
            Get
                Return CType(Me("MRU9"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU10() As String
            Get
                Return CType(Me("MRU10"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU11() As String
            Get
                Return CType(Me("MRU11"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU12() As String
            Get
                Return CType(Me("MRU12"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU13() As String
            Get
                Return CType(Me("MRU13"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU14() As String
            Get
                Return CType(Me("MRU14"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MRU15() As String
            Get
                Return CType(Me("MRU15"), String)
            End Get
            Set(ByVal value As String)
                Me("MRU15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property NewScriptASCII() As Boolean
            Get
                Return CType(Me("NewScriptASCII"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewScriptASCII") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property NewScriptAssignVarSO() As Boolean
            Get
                Return CType(Me("NewScriptAssignVarSO"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewScriptAssignVarSO") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("(None)")> _
        Public Property NewScriptAuthorName() As String
            Get
                Return CType(Me("NewScriptAuthorName"), String)
            End Get
            Set(ByVal value As String)
                Me("NewScriptAuthorName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property NewScriptBreak() As Boolean
            Get
                Return CType(Me("NewScriptBreak"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewScriptBreak") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property NewScriptCaseSensitive() As Boolean
            Get
                Return CType(Me("NewScriptCaseSensitive"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewScriptCaseSensitive") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property NewScriptDisableDebugging() As Boolean
            Get
                Return CType(Me("NewScriptDisableDebugging"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewScriptDisableDebugging") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property NewScriptExplicit() As Boolean
            Get
                Return CType(Me("NewScriptExplicit"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewScriptExplicit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property NewScriptHideCursor() As Boolean
            Get
                Return CType(Me("NewScriptHideCursor"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewScriptHideCursor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property NewScriptNoMacrosInStrings() As Boolean
            Get
                Return CType(Me("NewScriptNoMacrosInStrings"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewScriptNoMacrosInStrings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property NewScriptNoVariablesInStrings() As Boolean
            Get
                Return CType(Me("NewScriptNoVariablesInStrings"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewScriptNoVariablesInStrings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property NewScriptSkipWizard() As Boolean
            Get
                Return CType(Me("NewScriptSkipWizard"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewScriptSkipWizard") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property NewScriptUseAuthor() As Boolean
            Get
                Return CType(Me("NewScriptUseAuthor"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewScriptUseAuthor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property NewScriptWrapAtEOL() As Boolean
            Get
                Return CType(Me("NewScriptWrapAtEOL"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewScriptWrapAtEOL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PathsFavorites() As String
            Get
                Return CType(Me("PathsFavorites"), String)
            End Get
            Set(ByVal value As String)
                Me("PathsFavorites") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PathsLastOpened() As String
            Get
                Return CType(Me("PathsLastOpened"), String)
            End Get
            Set(ByVal value As String)
                Me("PathsLastOpened") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute(".kix")> _
        Public Property PathsLastOpenedEXT() As String
            Get
                Return CType(Me("PathsLastOpenedEXT"), String)
            End Get
            Set(ByVal value As String)
                Me("PathsLastOpenedEXT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PathsLastSaved() As String
            Get
                Return CType(Me("PathsLastSaved"), String)
            End Get
            Set(ByVal value As String)
                Me("PathsLastSaved") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property TimesProgramRun() As Integer
            Get
                Return CType(Me("TimesProgramRun"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TimesProgramRun") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Version() As String
            Get
                Return CType(Me("Version"), String)
            End Get
            Set(ByVal value As String)
                Me("Version") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.Kixtarter.My.MySettings
            Get
                Return Global.Kixtarter.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
