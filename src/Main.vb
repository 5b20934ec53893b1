' Collects an image address, title, description and up to five link rows from a form, previews
' them live, and turns them into a bracketed text block that holds a JSON-style object.
' TextChanged, LostFocus and CheckedChanged handlers copy each edit onto preview labels, a picture
' box, colored group boxes and five preview buttons, so the preview follows the controls without
' shared fields. Button1_Click checks the required fields, writes the block into TextBox1 of
' Affiliate.Output, saves it to a desktop file, copies it to the clipboard and shows Output
' modally. Link rows are taken in order, and an empty URL ends the generated list and hides the
' preview buttons from that row on.
Imports System.Text
Imports System.IO

Public Class Main
    ''' <summary>
    ''' Marks the required title with a yellow-green background when it is left empty and restores
    ''' white otherwise; the check runs only when focus leaves, not on each keystroke.
    ''' </summary>
    Private Sub Txt_Title_LostFocus(sender As Object, e As EventArgs) Handles Txt_Title.LostFocus
        If Txt_Title.Text = "" Then
            Txt_Title.BackColor = Color.FromArgb(200, 255, 0)
        Else
            Txt_Title.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Copies every edit into the preview title at once, including an empty string.
    ''' </summary>
    Private Sub Txt_Title_TextChanged(sender As Object, e As EventArgs) Handles Txt_Title.TextChanged
        Txt_View_Title.Text = Txt_Title.Text
    End Sub

    Private Sub Txt_description_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_description.KeyDown
        '改行を防ぐ
        If e.KeyCode = Keys.Enter Then
            ' Setting both SuppressKeyPress and Handled keeps the Enter key from reaching the text
            ' box, so typed text stays on one line; pasted text can still carry line breaks, which
            ' the LostFocus handler removes.
            e.SuppressKeyPress = True
            e.Handled = True
        End If

    End Sub
    Private Sub Txt_description_LostFocus(sender As Object, e As EventArgs) Handles Txt_description.LostFocus
        ' An empty description is marked like the title, though Button1_Click does not require it.
        If Txt_description.Text = "" Then
            Txt_description.BackColor = Color.FromArgb(200, 255, 0)
        Else
            '改行を削除
            Txt_description.BackColor = Color.White
            Txt_description.Text = Txt_description.Text.Replace(Environment.NewLine, "　")
        End If
    End Sub
    Private Sub Txt_description_TextChanged(sender As Object, e As EventArgs) Handles Txt_description.TextChanged
        Txt_View_description.Text = Txt_description.Text
    End Sub

    Private Sub Txt_image_URL_LostFocus(sender As Object, e As EventArgs) Handles Txt_image_URL.LostFocus
        ' Marks an empty image address, then hands the text to the picture box, which loads the
        ' image from that location; because this runs only when focus leaves, a partly typed
        ' address is never fetched.
        If Txt_image_URL.Text = "" Then
            Txt_image_URL.BackColor = Color.FromArgb(200, 255, 0)
        Else
            Txt_image_URL.BackColor = Color.White
        End If
        PictureBox1.ImageLocation = Txt_image_URL.Text
    End Sub

    Private Sub Txt_image_URL_TextChanged(sender As Object, e As EventArgs) Handles Txt_image_URL.TextChanged
        '表示は①テキストボックスにフォーカスが移ってからとする

    End Sub

    ''' <summary>
    ''' Each Rdb_g_n handler paints group box g and its preview button Btn_Bn_g, and n picks the
    ''' color: 1 orange, 2 DodgerBlue, 3 red, 4 green, 5 pink, matching the names Button1_Click
    ''' writes. Checked is not tested, so a handler also runs when its button is unchecked.
    ''' </summary>
    Private Sub Rdb_1_1_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_1_1.CheckedChanged
        GroupBox1.BackColor = Color.Orange
        Btn_Bn_1.BackColor = Color.Orange
    End Sub

    Private Sub Rdb_1_2_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_1_2.CheckedChanged
        GroupBox1.BackColor = Color.DodgerBlue
        ' The button reads the color back from the group box, so the two always match.
        Btn_Bn_1.BackColor = GroupBox1.BackColor
    End Sub

    Private Sub Rdb_1_3_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_1_3.CheckedChanged
        GroupBox1.BackColor = Color.Red
        Btn_Bn_1.BackColor = GroupBox1.BackColor
    End Sub

    Private Sub Rdb_1_4_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_1_4.CheckedChanged
        GroupBox1.BackColor = Color.Green
        Btn_Bn_1.BackColor = GroupBox1.BackColor
    End Sub

    Private Sub Rdb_1_5_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_1_5.CheckedChanged
        GroupBox1.BackColor = Color.Pink
        Btn_Bn_1.BackColor = GroupBox1.BackColor
    End Sub

    ''' <summary>
    ''' Group 2 serves the first sub link row, and its choice becomes TextColor2 in the output;
    ''' groups 3 to 5 follow for rows 3 to 5.
    ''' </summary>
    Private Sub Rdb_2_1_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_2_1.CheckedChanged
        GroupBox2.BackColor = Color.Orange
        Btn_Bn_2.BackColor = GroupBox2.BackColor
    End Sub

    Private Sub Rdb_2_2_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_2_2.CheckedChanged
        GroupBox2.BackColor = Color.DodgerBlue
        Btn_Bn_2.BackColor = GroupBox2.BackColor
    End Sub

    Private Sub Rdb_2_3_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_2_3.CheckedChanged
        GroupBox2.BackColor = Color.Red
        Btn_Bn_2.BackColor = GroupBox2.BackColor
    End Sub

    Private Sub Rdb_2_4_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_2_4.CheckedChanged
        GroupBox2.BackColor = Color.Green
        Btn_Bn_2.BackColor = GroupBox2.BackColor
    End Sub

    Private Sub Rdb_2_5_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_2_5.CheckedChanged
        GroupBox2.BackColor = Color.Pink
        Btn_Bn_2.BackColor = GroupBox2.BackColor
    End Sub

    Private Sub Rdb_3_1_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_3_1.CheckedChanged
        GroupBox3.BackColor = Color.Orange
        Btn_Bn_3.BackColor = GroupBox3.BackColor
    End Sub

    Private Sub Rdb_3_2_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_3_2.CheckedChanged
        GroupBox3.BackColor = Color.DodgerBlue
        Btn_Bn_3.BackColor = GroupBox3.BackColor
    End Sub

    Private Sub Rdb_3_3_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_3_3.CheckedChanged
        GroupBox3.BackColor = Color.Red
        Btn_Bn_3.BackColor = GroupBox3.BackColor
    End Sub

    Private Sub Rdb_3_4_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_3_4.CheckedChanged
        GroupBox3.BackColor = Color.Green
        Btn_Bn_3.BackColor = GroupBox3.BackColor
    End Sub

    Private Sub Rdb_3_5_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_3_5.CheckedChanged
        GroupBox3.BackColor = Color.Pink
        Btn_Bn_3.BackColor = GroupBox3.BackColor
    End Sub

    Private Sub Rdb_4_1_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_4_1.CheckedChanged
        GroupBox4.BackColor = Color.Orange
        Btn_Bn_4.BackColor = GroupBox4.BackColor
    End Sub

    Private Sub Rdb_4_2_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_4_2.CheckedChanged
        GroupBox4.BackColor = Color.DodgerBlue
        Btn_Bn_4.BackColor = GroupBox4.BackColor
    End Sub

    Private Sub Rdb_4_3_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_4_3.CheckedChanged
        GroupBox4.BackColor = Color.Red
        Btn_Bn_4.BackColor = GroupBox4.BackColor
    End Sub

    Private Sub Rdb_4_4_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_4_4.CheckedChanged
        GroupBox4.BackColor = Color.Green
        Btn_Bn_4.BackColor = GroupBox4.BackColor
    End Sub

    Private Sub Rdb_4_5_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_4_5.CheckedChanged
        GroupBox4.BackColor = Color.Pink
        Btn_Bn_4.BackColor = GroupBox4.BackColor
    End Sub

    Private Sub Rdb_5_1_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_5_1.CheckedChanged
        GroupBox5.BackColor = Color.Orange
        Btn_Bn_5.BackColor = GroupBox5.BackColor
    End Sub

    Private Sub Rdb_5_2_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_5_2.CheckedChanged
        GroupBox5.BackColor = Color.DodgerBlue
        Btn_Bn_5.BackColor = GroupBox5.BackColor
    End Sub

    Private Sub Rdb_5_3_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_5_3.CheckedChanged
        GroupBox5.BackColor = Color.Red
        Btn_Bn_5.BackColor = GroupBox5.BackColor
    End Sub

    Private Sub Rdb_5_4_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_5_4.CheckedChanged
        GroupBox5.BackColor = Color.Green
        Btn_Bn_5.BackColor = GroupBox5.BackColor
    End Sub

    Private Sub Rdb_5_5_CheckedChanged(sender As Object, e As EventArgs) Handles Rdb_5_5.CheckedChanged
        GroupBox5.BackColor = Color.Pink
        Btn_Bn_5.BackColor = GroupBox5.BackColor
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Restarting discards every field, color choice and preview state, so the form comes back
        ' with its designer defaults.
        Call Application.Restart()
    End Sub

    ' Escapes "\" and the double quote, so that a value stays one string in the text block.
    Private Function Escape(Value As String) As String
        ' Backslashes are doubled before quotes are escaped, because the other order would double
        ' the backslash just added for each quote; a value say "hi" \ x becomes say \"hi\" \\ x.
        Return Value.Replace("\", "\\").Replace(Chr(34), "\" + Chr(34))
    End Function

    ''' <summary>
    ''' Builds the text block, saves it to a file, copies it to the clipboard and shows it. All
    ''' output goes through TextBox1 of Affiliate.Output, and the other form displays that text box.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim TextColor1 As String
        Dim TextColor2 As String
        Dim TextColor3 As String
        Dim TextColor4 As String
        Dim TextColor5 As String

        ' Four fields are required, checked in this order: image address, title, main URL, main
        ' label. The first empty one shows its message and ends the handler, so later fields are
        ' not checked. The description and all sub rows are optional.
        If Txt_image_URL.Text = "" Then
            MessageBox.Show("画像のURLを入力してください")
            Return
        ElseIf Txt_Title.Text = "" Then
            MessageBox.Show("タイトルや商品名を入力してください")
            Exit Sub
        ElseIf Txt_1_URL.Text = "" Then
            MessageBox.Show("メインのURLを入力してください")
            Return
        ElseIf Txt_1_Label.Text = "" Then
            MessageBox.Show("メインのラベル・ショップ名を入力してください")
            Return

        Else
            '色の設定（メイン）
            If Rdb_1_5.Checked = True Then
                ' The checks run from button 5 down to button 2. When none of them is checked,
                ' including when nothing at all is selected, the row falls back to "orange", so
                ' each TextColor variable always has a value. The DodgerBlue preview is written as
                ' "blue".
                TextColor1 = "pink"
            ElseIf Rdb_1_4.Checked = True Then
                TextColor1 = "green"
            ElseIf Rdb_1_3.Checked = True Then
                TextColor1 = "red"
            ElseIf Rdb_1_2.Checked = True Then
                TextColor1 = "blue"
            Else
                TextColor1 = "orange"
            End If

            '色の設定（サブ１）
            If Rdb_2_5.Checked = True Then
                ' The same mapping applies to each sub row, reading its own radio group.
                TextColor2 = "pink"
            ElseIf Rdb_2_4.Checked = True Then
                TextColor2 = "green"
            ElseIf Rdb_2_3.Checked = True Then
                TextColor2 = "red"
            ElseIf Rdb_2_2.Checked = True Then
                TextColor2 = "blue"
            Else
                TextColor2 = "orange"
            End If

            '色の設定（サブ２）
            If Rdb_3_5.Checked = True Then
                TextColor3 = "pink"
            ElseIf Rdb_3_4.Checked = True Then
                TextColor3 = "green"
            ElseIf Rdb_3_3.Checked = True Then
                TextColor3 = "red"
            ElseIf Rdb_3_2.Checked = True Then
                TextColor3 = "blue"
            Else
                TextColor3 = "orange"
            End If

            '色の設定（サブ３）
            If Rdb_4_5.Checked = True Then
                TextColor4 = "pink"
            ElseIf Rdb_4_4.Checked = True Then
                TextColor4 = "green"
            ElseIf Rdb_4_3.Checked = True Then
                TextColor4 = "red"
            ElseIf Rdb_4_2.Checked = True Then
                TextColor4 = "blue"
            Else
                TextColor4 = "orange"
            End If

            '色の設定（サブ４）
            If Rdb_5_5.Checked = True Then
                TextColor5 = "pink"
            ElseIf Rdb_5_4.Checked = True Then
                TextColor5 = "green"
            ElseIf Rdb_5_3.Checked = True Then
                TextColor5 = "red"
            ElseIf Rdb_5_2.Checked = True Then
                TextColor5 = "blue"
            Else
                TextColor5 = "orange"
            End If
            'テキストデータのひな型を作成（メイン）
            Affiliate.Output.TextBox1.Text = _
                "[kattene]" + Chr(13) + Chr(10) + "{" + Chr(13) _
                + Chr(10) + Chr(34) + "image" + Chr(34) + ": " + Chr(34) + Escape(Txt_image_URL.Text) + Chr(34) + "," _
                + Chr(13) + Chr(10) + Chr(34) + "title" + Chr(34) + ": " + Chr(34) + Escape(Txt_Title.Text) + Chr(34) + "," _
                + Chr(13) + Chr(10) + Chr(34) + "description" + Chr(34) + ": " + Chr(34) + Escape(Txt_description.Text) + Chr(34) + "," _
                + Chr(13) + Chr(10) + Chr(34) + "sites" + Chr(34) + ": [" _
                + Chr(13) + Chr(10) + "{" + Chr(13) + Chr(10) + Chr(34) + "color" + Chr(34) + ": " + Chr(34) + TextColor1 + Chr(34) + "," _
                + Chr(13) + Chr(10) + Chr(34) + "url" + Chr(34) + ": " + Chr(34) + Escape(Txt_1_URL.Text) + Chr(34) + "," + Chr(13) + Chr(10) + Chr(34) + "label" + Chr(34) + ": " + Chr(34) + Escape(Txt_1_Label.Text) + Chr(34) + "," _
                + Chr(13) + Chr(10) + Chr(34) + "main" + Chr(34) + ": " + Chr(34) + "true" + Chr(34) + Chr(13) _
                + Chr(10) + "}"
            'サブ１の処理
            If Txt_2_URL.Text = "" Then
                ' The main block assigned above replaces any earlier output. It opens the tag line
                ' and an object, writes the image, title and description as escaped quoted
                ' strings, opens the sites array and adds the main entry, whose main key is the
                ' quoted string "true". Colors are not escaped because they come from the fixed
                ' names above. When sub row 1 has no URL, this line closes the array, the object
                ' and the tag right after the main entry.
                Affiliate.Output.TextBox1.Text = Affiliate.Output.TextBox1.Text + Chr(13) + Chr(10) + "]" & Chr(13) & Chr(10) & "}" & Chr(13) & Chr(10) & "[/kattene]"

            Else
                'テキストデータのひな型を作成（サブ１）
                Affiliate.Output.TextBox1.Text = Affiliate.Output.TextBox1.Text + "," _
                    + Chr(13) + Chr(10) + "{" + Chr(13) + Chr(10) + Chr(34) + "color" + Chr(34) + ": " + Chr(34) + TextColor2 + Chr(34) + "," _
                    + Chr(13) + Chr(10) + Chr(34) + "url" + Chr(34) + ": " + Chr(34) + Escape(Txt_2_URL.Text) + Chr(34) + "," + Chr(13) + Chr(10) + Chr(34) + "label" + Chr(34) + ": " + Chr(34) + Escape(Txt_2_Label.Text) + Chr(34) + Chr(13) + Chr(10) + "}"
                'サブ２の処理
                If Txt_3_URL.Text = "" Then
                    ' Each sub entry is appended after a comma and has no main key. Its label is
                    ' not required, so an empty one is written as "". Reaching this line means sub
                    ' row 2 is empty, so any text in rows 3 to 5 is left out: with main, sub 1 and
                    ' sub 3 filled, the sites array holds two entries.
                    Affiliate.Output.TextBox1.Text = Affiliate.Output.TextBox1.Text + Chr(13) + Chr(10) + "]" & Chr(13) & Chr(10) & "}" & Chr(13) & Chr(10) & "[/kattene]"

                Else
                    'テキストデータのひな型を作成（サブ2）
                    Affiliate.Output.TextBox1.Text = Affiliate.Output.TextBox1.Text + "," _
                        + Chr(13) + Chr(10) + "{" + Chr(13) + Chr(10) + Chr(34) + "color" + Chr(34) + ": " + Chr(34) + TextColor3 + Chr(34) + "," _
                        + Chr(13) + Chr(10) + Chr(34) + "url" + Chr(34) + ": " + Chr(34) + Escape(Txt_3_URL.Text) + Chr(34) + "," + Chr(13) + Chr(10) + Chr(34) + "label" + Chr(34) + ": " + Chr(34) + Escape(Txt_3_Label.Text) + Chr(34) + Chr(13) + Chr(10) + "}"
                    'サブ３の処理
                    If Txt_4_URL.Text = "" Then
                        ' Sub row 3 is empty here, so rows 4 and 5 are skipped and the block is
                        ' closed.
                        Affiliate.Output.TextBox1.Text = Affiliate.Output.TextBox1.Text + Chr(13) + Chr(10) + "]" & Chr(13) & Chr(10) & "}" & Chr(13) & Chr(10) & "[/kattene]"

                    Else
                        'テキストデータのひな型を作成（サブ3）
                        Affiliate.Output.TextBox1.Text = Affiliate.Output.TextBox1.Text + "," _
                            + Chr(13) + Chr(10) + "{" + Chr(13) + Chr(10) + Chr(34) + "color" + Chr(34) + ": " + Chr(34) + TextColor4 + Chr(34) + "," _
                            + Chr(13) + Chr(10) + Chr(34) + "url" + Chr(34) + ": " + Chr(34) + Escape(Txt_4_URL.Text) + Chr(34) + "," + Chr(13) + Chr(10) + Chr(34) + "label" + Chr(34) + ": " + Chr(34) + Escape(Txt_4_Label.Text) + Chr(34) + Chr(13) + Chr(10) + "}"
                        'サブ４の処理
                        If Txt_5_URL.Text = "" Then
                            ' Sub row 4 is empty here, so row 5 is skipped and the block is
                            ' closed.
                            Affiliate.Output.TextBox1.Text = Affiliate.Output.TextBox1.Text + Chr(13) + Chr(10) + "]" & Chr(13) & Chr(10) & "}" & Chr(13) & Chr(10) & "[/kattene]"

                        Else
                            'テキストデータのひな型を作成（サブ4）
                            Affiliate.Output.TextBox1.Text = Affiliate.Output.TextBox1.Text + "," _
                                + Chr(13) + Chr(10) + "{" + Chr(13) + Chr(10) + Chr(34) + "color" + Chr(34) + ": " + Chr(34) + TextColor5 + Chr(34) + "," _
                                + Chr(13) + Chr(10) + Chr(34) + "url" + Chr(34) + ": " + Chr(34) + Escape(Txt_5_URL.Text) + Chr(34) + "," + Chr(13) + Chr(10) + Chr(34) + "label" + Chr(34) + ": " + Chr(34) + Escape(Txt_5_Label.Text) + Chr(34) + Chr(13) + Chr(10) + "}"
                            ' All five rows are filled, so the closing comes after the fifth
                            ' entry, the longest list this handler can build.
                            Affiliate.Output.TextBox1.Text = Affiliate.Output.TextBox1.Text + Chr(13) + Chr(10) + "]" & Chr(13) & Chr(10) & "}" & Chr(13) & Chr(10) & "[/kattene]"

                        End If
                    End If
                End If

            End If
            ' From here on a run-time error does not stop the handler; execution goes on with the
            ' next statement, and Err keeps the error number for the check after the file is
            ' written.
            On Error Resume Next
            Dim Date1 As String   '日付用
            Date1 = Format(Now, "yyMMdd") 'フォーマット年月日の代入
            Dim Time1 As String   '時間用
            ' Now is read separately for the date and the time. yyMMdd gives six digits, and
            ' HHmmss uses a 24-hour clock, so 14:05:09 becomes "140509".
            Time1 = Format(Now, "HHmmss") 'フォーマット時・分・秒の代入
            'ファイル名に使えない文字を置き換える
            Dim Title1 As String = Txt_Title.Text
            ' Each character the file system rejects in a name becomes "_", so on Windows the
            ' title "A/B:C" gives "A_B_C".
            For Each BadChar As Char In Path.GetInvalidFileNameChars()
                Title1 = Title1.Replace(BadChar, "_"c)
            Next
            '作成に必要な項目
            Dim Filename As String '作成するファイル名
            ' The name joins the date, a fixed middle part, the cleaned title and the time, and
            ' the file goes on the desktop; the seconds in the time keep two saves of the same
            ' title apart unless they fall in the same second.
            Filename = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\" + Date1 + "_kattene(ZenneLio)_" + Title1 + "_" + Time1 + ".txt"
            Console.WriteLine(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments))    'ファイルパスの確認用
            ' The second argument True opens the file for appending, so if the name already exists
            ' this block is added at its end rather than replacing it.
            Dim theWrite As StreamWriter = New StreamWriter(Filename, True, Encoding.Default)
            '作成したファイルに記入
            theWrite.WriteLine(Affiliate.Output.TextBox1.Text)
            '作成したファイルを閉じる 
            theWrite.Close()
            ' Err.Number stays 0 only if nothing failed since On Error Resume Next. If the open
            ' fails, theWrite stays Nothing, WriteLine and Close then fail without stopping the
            ' handler, and Saved becomes False.
            Dim Saved As Boolean = (Err.Number = 0) 'ファイル作成の成否
            '自動でクリップボードにコピー
            Clipboard.SetText(Output.TextBox1.Text)
            ' The clipboard sentence is always shown, while the second sentence depends on Saved.
            MessageBox.Show("同じ内容のテキストデータをクリップボードにコピーしました。" + Chr(13) + Chr(10) + Chr(13) + Chr(10) + If(Saved, "同じ内容のテキストファイルをデスクトップに作成しました。", "テキストファイルをデスクトップに作成できませんでした。"))
            ' Shows the output form modally, owned by this form, so the main form waits until it
            ' is closed.
            Output.ShowDialog(Me)
        End If

    End Sub

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The title bar shows the running assembly's version, read through reflection, so it
        ' follows the version set at build time.
        Me.Text = "Kattene Text Maker " & " provided by ZenneLio   " & "(Ver." & System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString() & ")"
    End Sub

    Private Sub Txt_1_URL_LostFocus(sender As Object, e As EventArgs) Handles Txt_1_URL.LostFocus
        ' An empty main URL hides all five preview buttons, since no later row is output without
        ' the main one. A filled box shows only its own button, captioned with the current label
        ' text, and later buttons come back only when their own URL boxes lose focus again.
        If Txt_1_URL.Text = "" Then
            Btn_Bn_1.Visible = False
            Btn_Bn_2.Visible = False
            Btn_Bn_3.Visible = False
            Btn_Bn_4.Visible = False
            Btn_Bn_5.Visible = False
        Else
            Btn_Bn_1.Visible = True
            Btn_Bn_1.Text = Txt_1_Label.Text
        End If
    End Sub
    Private Sub Txt_2_URL_LostFocus(sender As Object, e As EventArgs) Handles Txt_2_URL.LostFocus
        ' An empty URL here hides buttons 2 to 5, in line with Button1_Click, which stops adding
        ' entries at the first empty sub URL.
        If Txt_2_URL.Text = "" Then
            Btn_Bn_2.Visible = False
            Btn_Bn_3.Visible = False
            Btn_Bn_4.Visible = False
            Btn_Bn_5.Visible = False
        Else
            Btn_Bn_2.Visible = True
            Btn_Bn_2.Text = Txt_2_Label.Text
        End If
    End Sub
    Private Sub Txt_3_URL_LostFocus(sender As Object, e As EventArgs) Handles Txt_3_URL.LostFocus
        ' An empty URL here hides buttons 3 to 5, for the same reason.
        If Txt_3_URL.Text = "" Then
            Btn_Bn_3.Visible = False
            Btn_Bn_4.Visible = False
            Btn_Bn_5.Visible = False
        Else
            Btn_Bn_3.Visible = True
            Btn_Bn_3.Text = Txt_3_Label.Text
        End If
    End Sub
    Private Sub Txt_4_URL_LostFocus(sender As Object, e As EventArgs) Handles Txt_4_URL.LostFocus
        ' An empty URL here hides buttons 4 and 5.
        If Txt_4_URL.Text = "" Then
            Btn_Bn_4.Visible = False
            Btn_Bn_5.Visible = False
        Else
            Btn_Bn_4.Visible = True
            Btn_Bn_4.Text = Txt_4_Label.Text
        End If
    End Sub
    Private Sub Txt_5_URL_LostFocus(sender As Object, e As EventArgs) Handles Txt_5_URL.LostFocus
        ' Row 5 is the last, so only its own button is hidden.
        If Txt_5_URL.Text = "" Then
            Btn_Bn_5.Visible = False
        Else
            Btn_Bn_5.Visible = True
            Btn_Bn_5.Text = Txt_5_Label.Text
        End If
    End Sub
    Private Sub Txt_1_Label_LostFocus(sender As Object, e As EventArgs) Handles Txt_1_Label.LostFocus
        ' Keeps the button caption in step with the label even while the button is hidden, so the
        ' caption is right when the button is shown.
        Btn_Bn_1.Text = Txt_1_Label.Text

    End Sub
    Private Sub Txt_2_Label_LostFocus(sender As Object, e As EventArgs) Handles Txt_2_Label.LostFocus
        Btn_Bn_2.Text = Txt_2_Label.Text
    End Sub
    Private Sub Txt_3_Label_LostFocus(sender As Object, e As EventArgs) Handles Txt_3_Label.LostFocus
        Btn_Bn_3.Text = Txt_3_Label.Text
    End Sub
    Private Sub Txt_4_Label_LostFocus(sender As Object, e As EventArgs) Handles Txt_4_Label.LostFocus
        Btn_Bn_4.Text = Txt_4_Label.Text
    End Sub
    Private Sub Txt_5_Label_LostFocus(sender As Object, e As EventArgs) Handles Txt_5_Label.LostFocus
        Btn_Bn_5.Text = Txt_5_Label.Text
    End Sub
    Private Sub Btn_Bn_1_Click(sender As Object, e As EventArgs) Handles Btn_Bn_1.Click
        ' Lets the user test a link by passing its URL to Process.Start; the empty check avoids
        ' starting a process with no file name. The handlers for buttons 2 to 5 do the same for
        ' their rows.
        If Not Txt_1_URL.Text = "" Then
            Process.Start(Txt_1_URL.Text)
        End If
    End Sub
    Private Sub Btn_Bn_2_Click(sender As Object, e As EventArgs) Handles Btn_Bn_2.Click
        If Not Txt_2_URL.Text = "" Then
            Process.Start(Txt_2_URL.Text)
        End If
    End Sub
    Private Sub Btn_Bn_3_Click(sender As Object, e As EventArgs) Handles Btn_Bn_3.Click
        If Not Txt_3_URL.Text = "" Then
            Process.Start(Txt_3_URL.Text)
        End If
    End Sub
    Private Sub Btn_Bn_4_Click(sender As Object, e As EventArgs) Handles Btn_Bn_4.Click
        If Not Txt_4_URL.Text = "" Then
            Process.Start(Txt_4_URL.Text)
        End If
    End Sub

    Private Sub Btn_Bn_5_Click(sender As Object, e As EventArgs) Handles Btn_Bn_5.Click
        If Not Txt_5_URL.Text = "" Then
            Process.Start(Txt_5_URL.Text)
        End If
    End Sub

End Class
