''' <summary>
''' A dialog that previews text supplied by the caller and returns either all of it or only the
''' selected part. The caller must set TextToInsert before the form loads. Load moves that text into
''' the rich text box and clears the field, so TextToInsert stays empty unless an insert button
''' fills it. Syntax coloring is off at first and is applied on demand through a
''' ColorRichTextBoxObject wrapped around the box.
''' </summary>
Public Class InsertTextFromFileForm
    Inherits System.Windows.Forms.Form

    Private mCancelClicked As Boolean

    Private mTextToInsert As String

    ''' <summary>
    ''' Created in Load and bound to txtTextToInsert, so it is Nothing until the form has loaded.
    ''' </summary>
    Private m_ColorTXT As Kixtarter.ColorRichTextBox.ColorRichTextBoxObject


    Public Property CancelClicked() As Boolean
        Get
            Return mCancelClicked
        End Get
        Set(ByVal Value As Boolean)
            mCancelClicked = Value
        End Set
    End Property

    Public Property TextToInsert() As String
        Get
            TextToInsert = mTextToInsert
        End Get
        Set(ByVal Value As String)
            mTextToInsert = Value
        End Set
    End Property

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        CancelClicked = True
        Me.Close()
    End Sub

    Private Sub cmdColorInsertText_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdColorInsertText.Click
        ' Coloring is switched on before the full recolor. LockWindow brackets the pass to hold
        ' off repainting, and the wait cursor shows while it runs.
        m_ColorTXT.ColorCode = True
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        LockWindow(True)
        m_ColorTXT.RecolorEntireText()
        LockWindow(False)
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub cmdInsertAllText_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInsertAllText.Click
        TextToInsert = txtTextToInsert.Text
        Me.Close()
    End Sub

    Private Sub cmdInsertSelectedText_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInsertSelectedText.Click
        ' With nothing selected this returns an empty string.
        TextToInsert = txtTextToInsert.SelectedText
        Me.Close()
    End Sub

    Private Sub frmInsertTextFromFile_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        m_ColorTXT = New ColorRichTextBox.ColorRichTextBoxObject(txtTextToInsert)
        ' Coloring starts disabled, and only the color button enables it.
        m_ColorTXT.ColorCode = False

        txtTextToInsert.Font = NormalRichTextFont

        txtTextToInsert.Text = mTextToInsert
        ' The field is cleared after the copy, so closing or cancelling leaves TextToInsert empty
        ' instead of returning the original text.
        mTextToInsert = ""
    End Sub
End Class
