<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In the Windows Forms designer pattern, components created with this container are disposed
    ''' when the container is disposed. It stays Nothing until something creates it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This field is not declared WithEvents, so no Handles clause can bind to its events. It is
    ''' Nothing until assigned.
    ''' </summary>
    Friend mColorRTB As ColorRichTextBox.ColorRichTextBoxObject

    ''' <summary>
    ''' This value starts at 0 until it is set.
    ''' </summary>
    Private CurrentLineNumberInteger As Integer
    ''' <summary>
    ''' String fields start as Nothing, not as an empty string. String.IsNullOrEmpty covers both
    ''' cases, but a direct call such as .Length on Nothing throws.
    ''' </summary>
    Private LastOpenedFilePathString As String
    Private LastOpenedFileExtensionString As String
    ''' <summary>
    ''' This is kept apart from the last opened path. Nothing in these declarations keeps the two
    ''' equal.
    ''' </summary>
    Private LastSavedFilePathString As String

    ''' <summary>
    ''' Array fields declared without a size are Nothing until assigned. Length, UBound or a For
    ''' Each loop on Nothing throws, so an empty list has to be either a zero-length array or
    ''' checked for Nothing.
    ''' </summary>
    Private MostRecentlyUsedFilePathsStringArray As String()
    Private FavoritesFilePathStringArray As String()
    ''' <summary>
    ''' Nothing here ties the lengths of this array and the cursor position array together. Any code
    ''' that reads both at the same index must resize them in step, or one index will run past the
    ''' shorter array.
    ''' </summary>
    Private UndoBufferFilePathStringArray As String()
    Private UndoBufferCursorPositionIntegerArray As Integer()
    ''' <summary>
    ''' Both undo counters start at 0, before anything has been recorded. Any index taken from them
    ''' into the undo arrays has to stay below the arrays' current length.
    ''' </summary>
    Private UndoCountInteger As Integer
    Private UndoPositionInteger As Integer
    ''' <summary>
    ''' Both flags start as False.
    ''' </summary>
    Private IgnoreKeyOnGoToBoolean As Boolean
    Private IgnoreKeyOnQuickFind As Boolean

    ''' <summary>
    ''' A StreamReader keeps its file open until it is closed or disposed. Whoever assigns this
    ''' field is responsible for closing it, including when printing stops early or fails.
    ''' </summary>
    Private StreamToPrint As System.IO.StreamReader
    ''' <summary>
    ''' The dialog's default instance, the one the quick-find box writes strLastFind into. A form
    ''' shown with Show is disposed when it is closed, and My.Forms then makes a new one.
    ''' </summary>
    Private ReadOnly Property FindDialog As FindDialogForm
        Get
            Return FindDialogForm
        End Get
    End Property
    ''' <summary>
    ''' This starts as False.
    ''' </summary>
    Private QuickFindNext As Boolean

    ''' <summary>
    ''' This is Nothing until assigned. Anything that displays or compares it must allow for that.
    ''' </summary>
    Private myVersionNumber As String

End Class
