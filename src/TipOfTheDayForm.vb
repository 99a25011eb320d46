''' <summary>
''' Shows a randomly chosen usage tip from a fixed list of 26 strings. On load, the form seeds the
''' random generator, and LoadTips fills the Tips collection and shows the first random tip.
''' DoNextTip and DisplayCurrentTip share two pieces of state: the Tips collection and the 1-based
''' index in CurrentTip. The Next button draws another tip, and the checkbox mirrors the
''' show-at-startup setting, which the OK button saves before closing.
''' </summary>
Public Class TipOfTheDayForm
    Private Tips As New Collection()
    ''' <summary>
    ''' Holds a collection index from 1 to Tips.Count; it is declared Single but DoNextTip only
    ''' stores whole numbers in it.
    ''' </summary>
    Private CurrentTip As Single
    ''' <summary>
    ''' Each draw is independent, so the same tip can appear twice in a row.
    ''' </summary>
    Private Sub DoNextTip()
        'Pick a random tip name
        CurrentTip = Int(Tips.Count * Rnd() + 1)
        'Go load the appropriate article
        DisplayCurrentTip()
    End Sub
    Public Function LoadTips() As Boolean
        ' A VB upper bound of 25 gives 26 slots, indices 0 to 25.
        Dim TipArray(25) As String
        TipArray(0) = "Kixtarter has many different options that can be set by going to Options under the Tools menu."
        TipArray(1) = "You can insert many of the functions, commands, and macros that KiXtart uses by positioning your cursor where you want to insert and selecting the item to insert from the insert menu."
        TipArray(2) = "You can change the default color highlighting of keywords by going to the Colors and Fonts tab of the Options screen.  If you make changes and want to revert back you can click on Use Defaults."
        TipArray(3) = "You can use the Comment/Uncomment and Indent/Outdent commands on multiple lines.  Just highlight all the lines you want to change then click the command.  This is a great tool to comment out a section of code instead of deleting it."
        TipArray(4) = "The font size and type can be changed by going to the Colors and Fonts tab of the Options screen."
        TipArray(5) = "Kixtarter can be associated with .kxs, .kix, .kxf, .udf, and .scr files allowing you to simply double click a file to open it."
        TipArray(6) = "Kixtarter keeps track of when a file changes and will ask you when shutting down if you want to save your file."
        TipArray(7) = "Having trouble finding a section of code?  Use the find button to quickly locate it.  Once something is found you can use the F3 key to find the next occurrence of the same word."
        TipArray(8) = "You can use the right click mouse button to access many of the editing commands instead of using the menu system."
        TipArray(9) = "Scripts can be run from Kixtarter by using the options within the Debug menu."
        TipArray(10) = "Kixtarter is released as Donationware, meaning its completely free but donations are accepted.  See the Help file under the Help menu for more information or press F1 while in the program."
        TipArray(11) = "Kixtarter is a very stable program but with all software sometimes bugs pop up.  If you find one please go to Help -> Submit Bug or Feedback to go to the Kixtarter webpage and send in feedback."
        TipArray(12) = "Have a script that you want to send to someone but want to retain the color coding?  Export the file in Rich Text Format by using the Export to RTF menu option under the file menu."
        TipArray(13) = "Is Kixtarter missing something you think it should have?  Find a better way of doing something?  Let the author know!  Read the Help file for information on reporting suggestions back to the author."
        TipArray(14) = "The status bar at the bottom of the screen will give you information such as where the file your currently editing is and what's the status of the file."
        TipArray(15) = "Starting a new script file?  Use the New Script Wizard to quickly insert a banner so you can keep track of what the script will contain along with who made it and when."
        TipArray(16) = "Kixtarter will debug scripts to a console window that the program controls.  This runs the same as if you manually executed KiXtart from the command line."
        TipArray(17) = "Kixtarter comes with a updater to make sure you have the most current version.  Go to Help -> Check for Update to run the updater and stay current."
        TipArray(18) = "Looking for a section of code?  Use the Go To option under the Edit menu to quickly find a line or label within your script"
        TipArray(19) = "The Find and Replace supports multiple lines and carriage returns allowing you to replace chuncks of code easily and efficiently.  You can enable this in the options screen under General Enviroment settings."
        TipArray(20) = "Kixtarter can debug files that haven't been saved yet allowing you to test changes without overwriting your current copy.  You can enable this option in the settings by checking off Use temporary files under the debug options."
        TipArray(21) = "Want to know more about a setting or menu item?  Check the help file by going to Help -> Contents or by pressing the F1 key."
        TipArray(22) = "Kixtarter has the ability to auto indent on lines so your code is easy to read.  You can turn on this formatting option from the settings screen."
        TipArray(23) = "Many of the controls have ToolTips associated with them.  Just position your cursor over a button or setting to find out what it does."
        TipArray(24) = "Want to post a section of code quickly to a bullitin board system?  Right click the selected text and select Copy As -> HTML -> Single Cell then paste it right into your post.  All the color formatting will be retained."
        TipArray(25) = "Scripts can be exported as stand alone web pages using the File -> Export File As -> Web Page.  Settings for HTML exports can be changed on the Options screen."


        ' UBound returns 25. Adding in order puts TipArray(i) at collection index i + 1. Each call
        ' appends another 26 entries to Tips.
        For i As Integer = 0 To UBound(TipArray, 1)
            Tips.Add(TipArray(i))
        Next i
        ' Shows a tip at once, so the label has text as soon as the form opens.
        DoNextTip()
        LoadTips = True
    End Function
    Private Sub chkLoadTipsAtStartup_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLoadTipsAtStartup.CheckStateChanged
        ' Updates the setting in memory only. It is persisted when cmdOK_Click calls
        ' My.Settings.Save.
        My.Settings.GeneralShowTipsAtStartup = chkLoadTipsAtStartup.Checked
    End Sub
    Private Sub cmdNextTip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNextTip.Click
        DoNextTip()
    End Sub
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        My.Settings.GeneralShowTipsAtStartup = chkLoadTipsAtStartup.Checked
        My.Settings.Save()
        ' Close runs after Save, so the checkbox state is stored before the form goes away.
        Me.Close()
    End Sub
    Private Sub frmTip_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer so each run shows a different sequence. It must come
        ' before LoadTips, because LoadTips draws the first tip.
        Randomize()
        If Not (LoadTips()) Then
            lblTipText.Text = "I had a problem loading the array of Tips for this display. "
        End If
        ' Only sets the box when the setting is True. Setting Checked raises CheckStateChanged,
        ' which writes the same value back to the setting.
        If My.Settings.GeneralShowTipsAtStartup Then
            chkLoadTipsAtStartup.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Public so other code can redisplay the current tip. The Count check keeps Item from being
    ''' called on an empty collection.
    ''' </summary>
    Public Sub DisplayCurrentTip()
        If Tips.Count > 0 Then
            lblTipText.Text = Tips.Item(CurrentTip)
        End If
    End Sub
End Class
