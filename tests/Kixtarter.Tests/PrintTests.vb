Imports Kixtarter
Imports System.Drawing.Printing

''' <summary>
''' File > Print (job 11): MainForm's pd_PrintPage over a long text, one page at a time, as
''' PrintDocument calls it, on a Graphics from a Bitmap (no printer needed).
''' </summary>
<Collection("Program globals")>
Public Class PrintTests

    ''' <summary>Records, page by page, the lines pd_PrintPage reads; it draws each line it reads.</summary>
    Private Class RecordingReader
        Inherits StreamReader
        Public ReadOnly Pages As New List(Of List(Of String))
        Public Sub New(ByVal text As String)
            MyBase.New(New MemoryStream(System.Text.Encoding.UTF8.GetBytes(text)))
        End Sub
        Public Overrides Function ReadLine() As String
            Dim line As String = MyBase.ReadLine()
            If line IsNot Nothing Then Pages(Pages.Count - 1).Add(line)
            Return line
        End Function
    End Class

    <Fact>
    Public Sub PrintPageSpreadsALongScriptOverPagesDrawingEveryLineOnce()
        Dim lines As New List(Of String)
        For i As Integer = 1 To 120
            lines.Add("? ""Line " & i & """")
        Next
        GeneralFunctionsModule.NormalRichTextFont = Kixtarter.My.MySettings.Default.GeneralFont
        Dim reader As New RecordingReader(String.Join(vbCrLf, lines))
        Dim form As New MainForm()
        GetType(MainForm).GetField("StreamToPrint", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(form, reader)
        Dim printPage As Reflection.MethodInfo = GetType(MainForm).GetMethod("pd_PrintPage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim margins As New Rectangle(100, 100, 650, 900)
        Dim perPage As Integer

        Using page As New Bitmap(850, 1100), g As Graphics = Graphics.FromImage(page)
            perPage = CInt(Math.Ceiling(margins.Height / GeneralFunctionsModule.NormalRichTextFont.GetHeight(g)))
            Dim morePages As Boolean = True
            While morePages
                reader.Pages.Add(New List(Of String))
                Dim e As New PrintPageEventArgs(g, margins, New Rectangle(0, 0, 850, 1100), Nothing)
                printPage.Invoke(form, New Object() {Nothing, e})
                ' Mono draws printed text in points: each page, given the same Graphics, is scaled to 72/100 once
                Assert.Equal(0.72, g.Transform.Elements(0), 3)
                morePages = e.HasMorePages
                Assert.True(reader.Pages.Count < 20, "printing does not stop")
            End While
        End Using
        reader.Close()
        form.Dispose()

        Assert.True(reader.Pages.Count > 1)
        Assert.Equal(lines, reader.Pages.SelectMany(Function(p) p).ToList())
        For Each p As List(Of String) In reader.Pages.Take(reader.Pages.Count - 1)
            Assert.Equal(perPage, p.Count)
        Next
    End Sub

End Class
