''' <summary>The main window's own jobs 2 to 8, each through its Handles wiring.</summary>
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>
    ''' Back colour of a required box while it is empty.
    ''' </summary>
    Private Shared ReadOnly Marked As Color = Color.FromArgb(200, 255, 0)
    ''' <summary>
    ''' These tests never click Button1, so the desktop folder is not redirected here.
    ''' </summary>
    Private ReadOnly Form As New Main()

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Function Box(name As String) As TextBox
        Return Find(Of TextBox)(Form, name)
    End Function

    Private Function Preview(n As Integer) As Button
        Return Find(Of Button)(Form, "Btn_Bn_" & n)
    End Function

    Private Sub Leave(box As TextBox, text As String)
        box.Text = text
        ' OnLostFocus is called directly, because the handlers tested here react to leaving a box,
        ' not to each change of its text.
        Raise(box, "LostFocus")
    End Sub

    ''' <summary>
    ''' The picture box loads in the background and reports back through this thread's messages;
    ''' a test that leaves the image URL filled waits for that, or the test never ends.
    ''' </summary>
    Private Sub WaitForImage()
        ' The ten-second limit ends the wait if no image ever arrives; the assertion that follows
        ' then fails instead of the test hanging.
        Dim deadline = Date.Now.AddSeconds(10)
        While Form.PictureBox1.Image Is Form.PictureBox1.InitialImage AndAlso Date.Now < deadline
            ' Pumps this thread's messages so the picture box's load-completed report can be
            ' handled and Image can change.
            Application.DoEvents()
        End While
    End Sub

    <Fact>
    Public Sub RequiredBoxIsMarkedWhileEmpty()
        For Each b In {Form.Txt_image_URL, Form.Txt_Title, Form.Txt_description}
            Leave(b, "x")
            WaitForImage()
            ' Compared through ToArgb because a named Color and the same value built from numbers
            ' are not Equal.
            Assert.Equal(Color.White.ToArgb(), b.BackColor.ToArgb())
            Leave(b, "")
            Assert.Equal(Marked.ToArgb(), b.BackColor.ToArgb())
        Next
    End Sub

    <Fact>
    Public Sub TitleAndDescriptionArePreviewedAsTyped()
        ' No Leave here: the preview boxes follow while typing, with no focus change.
        Form.Txt_Title.Text = "Title"
        Form.Txt_description.Text = "Text"
        Assert.Equal("Title", Form.Txt_View_Title.Text)
        Assert.Equal("Text", Form.Txt_View_description.Text)
    End Sub

    <Fact>
    Public Sub DescriptionStaysOnOneLine()
        Dim enter As New KeyEventArgs(Keys.Enter)
        Dim other As New KeyEventArgs(Keys.A)
        Raise(Form.Txt_description, "KeyDown", enter)
        Raise(Form.Txt_description, "KeyDown", other)
        ' Enter is both suppressed and handled, while any other key gets neither flag.
        Assert.True(enter.SuppressKeyPress AndAlso enter.Handled)
        Assert.False(other.SuppressKeyPress OrElse other.Handled)

        Leave(Form.Txt_description, "a" & Environment.NewLine & "b")
        ' The two-character line break becomes one full-width space.
        Assert.Equal("a　b", Form.Txt_description.Text)
    End Sub

    <Fact>
    Public Sub LeavingImageUrlLoadsThePreview()
        Dim file = Path.GetTempFileName()
        Using bmp As New Bitmap(7, 5)
            ' A local PNG path serves as the image location, so no network is needed.
            bmp.Save(file, Imaging.ImageFormat.Png)
        End Using
        Try
            Leave(Form.Txt_image_URL, file)
            WaitForImage()
            ' The 7 by 5 size shows that this very picture was loaded.
            Assert.Equal(New Size(7, 5), Form.PictureBox1.Image.Size)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub ColourPaintsItsGroupAndPreviewButton()
        ' Radio Rdb_g_c picks colours(c - 1): c = 1 is orange and c = 5 is pink, in every group.
        Dim colours = {Color.Orange, Color.DodgerBlue, Color.Red, Color.Green, Color.Pink}
        For g = 1 To 5
            Dim group = Find(Of GroupBox)(Form, "GroupBox" & g)
            For c = 1 To 5
                Find(Of RadioButton)(Form, "Rdb_" & g & "_" & c).Checked = True
                Assert.Equal(colours(c - 1), group.BackColor)
                Assert.Equal(colours(c - 1), Preview(g).BackColor)
            Next
        Next
        ' Moving back to an earlier colour ends with the new one, whichever order the events come in.
        Form.Rdb_3_1.Checked = True
        ' Checking colour 1 also unchecks colour 5, and that second event must not repaint the
        ' group pink.
        Assert.Equal(Color.Orange, Form.GroupBox3.BackColor)
    End Sub

    <Fact>
    Public Sub PreviewButtonsFollowTheUrlChain()
        For n = 1 To 5
            Leave(Box("Txt_" & n & "_Label"), "L" & n)
            Assert.Equal("L" & n, Preview(n).Text)
        Next
        For emptied = 1 To 5
            For n = 1 To 5
                ' All five URLs are filled again in each round, so every round starts from a full
                ' chain.
                Leave(Box("Txt_" & n & "_URL"), "http://s" & n & ".test")
                Assert.True(Preview(n).Visible)
                Assert.Equal("L" & n, Preview(n).Text)
            Next
            Leave(Box("Txt_" & emptied & "_URL"), "")
            For n = 1 To 5
                ' Emptying URL n hides button n and every later one; for emptied = 3, only buttons
                ' 1 and 2 stay visible.
                Assert.Equal(n < emptied, Preview(n).Visible)
            Next
        Next
    End Sub

    <Fact>
    Public Sub PreviewButtonWithEmptyUrlOpensNothing()
        For n = 1 To 5
            ' Made visible by hand although every URL is empty; the test passes as long as
            ' clicking throws nothing.
            Preview(n).Visible = True
            Raise(Preview(n), "Click")
        Next
    End Sub
End Class
