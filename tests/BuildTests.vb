Imports System.Text.RegularExpressions

''' <summary>Start-up and the text block of Button1 (jobs 1 and 9).</summary>
Public Class BuildTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of this class for each test, so every test gets a fresh Main
    ''' form, which the constructor shows and Dispose releases.
    ''' </summary>
    Private ReadOnly Form As New Main()
    ''' <summary>
    ''' A new, empty folder under the temp path, put in XDG_DESKTOP_DIR so the file saved by a click
    ''' lands where the test can find it and later delete it.
    ''' </summary>
    Private ReadOnly Desktop As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Kept so Dispose can put the variable back; if it was unset, this is Nothing and setting it
    ''' back removes it again.
    ''' </summary>
    Private ReadOnly OldDesktop As String = Environment.GetEnvironmentVariable("XDG_DESKTOP_DIR")

    Public Sub New()
        Directory.CreateDirectory(Desktop)
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Desktop)
        ' Setting the default Output instance to Nothing disposes it, so no text box filled by an
        ' earlier test carries over into this one.
        Affiliate.My.MyProject.Forms.Output = Nothing
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Affiliate.My.MyProject.Forms.Output = Nothing
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", OldDesktop)
        ' The recursive delete also removes the text file a click saved there.
        Directory.Delete(Desktop, True)
    End Sub

    Private Sub Fill(box As String, text As String)
        ' Find searches the whole control tree and uses Single, so a missing or doubled box name
        ' throws instead of filling the wrong box.
        Find(Of TextBox)(Form, box).Text = text
    End Sub

    Private Sub FillRequired()
        Fill("Txt_image_URL", "http://img.test/a.png")
        ' The slash and, below, the quote and backslash check escaping: "A/B" becomes A_B in the
        ' file name, and the description comes out as 12\" \\ wide.
        Fill("Txt_Title", "A/B")
        Fill("Txt_description", "12"" \ wide")
        Fill("Txt_1_URL", "http://main.test")
        Fill("Txt_1_Label", "Main")
        ' Colour 3 of group 1 is the main link's red.
        Form.Rdb_1_3.Checked = True
    End Sub

    ' Sub link n sits in group n + 1.
    Private Sub FillSub(n As Integer, Optional filled As Boolean = True)
        Fill("Txt_" & (n + 1) & "_URL", If(filled, "http://s" & n & ".test", ""))
        Fill("Txt_" & (n + 1) & "_Label", "S" & n)
    End Sub

    Private Function Site(color As String, n As Integer) As String
        Return "{" & vbCrLf & """color"": """ & color & """," & vbCrLf & """url"": ""http://s" & n & ".test""," & vbCrLf &
            """label"": ""S" & n & """" & vbCrLf & "}"
    End Function

    Private Function Block(ParamArray subs As String()) As String
        ' The main link always comes first in "sites" and is the only entry with "main": "true";
        ' with no subs the array holds just this one object.
        Dim main = "{" & vbCrLf & """color"": ""red""," & vbCrLf & """url"": ""http://main.test""," & vbCrLf &
            """label"": ""Main""," & vbCrLf & """main"": ""true""" & vbCrLf & "}"
        Return "[kattene]" & vbCrLf & "{" & vbCrLf & """image"": ""http://img.test/a.png""," & vbCrLf &
            """title"": ""A/B""," & vbCrLf & """description"": ""12\"" \\ wide""," & vbCrLf & """sites"": [" & vbCrLf &
            String.Join("," & vbCrLf, {main}.Concat(subs)) & vbCrLf & "]" & vbCrLf & "}" & vbCrLf & "[/kattene]"
    End Function

    Private Function Click() As List(Of String)
        ' CloseModals closes each modal window that the click opens and returns their texts in the
        ' order they were shown.
        Return CloseModals(Sub() Form.Button1.PerformClick())
    End Function

    <Fact>
    Public Sub MainWindowCaptionCarriesTheAssemblyVersion()
        ' The runs of two and three spaces are part of the caption and must match exactly.
        Assert.Equal("Kattene Text Maker  provided by ZenneLio   (Ver." & GetType(Main).Assembly.GetName().Version.ToString() & ")", Form.Text)
    End Sub

    <Fact>
    Public Sub BlockEndsAtFirstEmptySubAndIsSavedCopiedAndShown()
        FillRequired()
        ' Group 2 becomes pink for sub 1; group 3 is left alone and comes out orange for sub 2;
        ' group 5's green is never seen because sub 4 is cut off.
        Form.Rdb_2_5.Checked = True
        Form.Rdb_5_4.Checked = True
        ' Sub 3 stays empty, so the list stops after sub 2 although sub 4 is filled.
        For Each n In {1, 2, 4}
            FillSub(n)
        Next

        Dim shown = Click()

        Dim expected = Block(Site("pink", 1), Site("orange", 2))
        ' Exactly two modal windows: the clipboard message first, then the Output window.
        Assert.Equal(2, shown.Count)
        Assert.StartsWith("同じ内容のテキストデータをクリップボードにコピーしました。", shown(0))
        Assert.Equal("Output:" & expected, shown(1))
        Assert.Equal(expected, Affiliate.My.MyProject.Forms.Output.TextBox1.Text)
        Assert.Equal(expected, Clipboard.GetText())
        Dim file = Directory.GetFiles(Desktop).Single()
        ' Apart from the two six-digit runs, the name is fixed text around the title with its
        ' slash turned into an underscore.
        Assert.Matches("^\d{6}_kattene\(ZenneLio\)_A_B_\d{6}\.txt$", Path.GetFileName(file))
        ' The saved file holds the block plus one trailing newline.
        Assert.Equal(expected & Environment.NewLine, IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub AllFourSubLinksAreListedAndClosedOnce()
        FillRequired()
        ' Colour 2 is blue for sub 2, 3 red for sub 3, 4 green for sub 4; sub 1's group is left
        ' alone and shows orange.
        Form.Rdb_3_2.Checked = True
        Form.Rdb_4_3.Checked = True
        Form.Rdb_5_4.Checked = True
        For n = 1 To 4
            FillSub(n)
        Next

        Click()

        Assert.Equal(Block(Site("orange", 1), Site("blue", 2), Site("red", 3), Site("green", 4)),
                     Affiliate.My.MyProject.Forms.Output.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub EachEmptySubUrlClosesTheList()
        FillRequired()
        ' The third sub link's empty URL is the block test above.
        For Each emptied In {1, 2, 4}
            For n = 1 To 4
                FillSub(n, n <> emptied)
            Next
            Click()
            Assert.Equal(Block(Enumerable.Range(1, emptied - 1).Select(Function(n) Site("orange", n)).ToArray()),
                         Affiliate.My.MyProject.Forms.Output.TextBox1.Text)
        Next
    End Sub

    <Fact>
    Public Sub TopmostEmptyRequiredFieldIsNamedAndNothingIsBuilt()
        FillRequired()
        ' Emptied from the bottom up, so each click has the newly emptied field as the topmost.
        For Each c In {("Txt_1_Label", "メインのラベル・ショップ名を入力してください"),
                       ("Txt_1_URL", "メインのURLを入力してください"),
                       ("Txt_Title", "タイトルや商品名を入力してください"),
                       ("Txt_image_URL", "画像のURLを入力してください")}
            Fill(c.Item1, "")
            Assert.Equal({c.Item2}, Click())
        Next
        ' The Output window was cleared in the constructor, so this reads a fresh one that was
        ' never filled.
        Assert.Equal("", Affiliate.My.MyProject.Forms.Output.TextBox1.Text)
        Assert.Empty(Directory.GetFiles(Desktop))
    End Sub
End Class
