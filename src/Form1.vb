' Sorts a list of chosen files into subfolders of a destination folder by copying or moving them,
' following eight rules that each combine a match text, a match kind and a subfolder name. Files
' are added through the open dialog, by drag and drop, or by a recursive folder scan. Each file
' sits at the same index in three parallel lists: full paths, bare file names and the list box
' items. Execution tests every file against every rule that has a subfolder name, then in move
' mode drops the moved files from the lists. Rules can be saved to and loaded from a 24-line text
' file, and selecting an entry can show the file in the embedded browser.
Imports System.IO
Imports System.Text.RegularExpressions

Public Class Form1
    ''' <summary>
    ''' Full source paths. Index i here, in FileNames and in ListBox1.Items names the same file, so
    ''' every add, remove and clear in this form touches all three together.
    ''' </summary>
    Dim FullPaths As New ArrayList
    ''' <summary>
    ''' Bare names from Path.GetFileName. Matching looks only at these, and they also become the
    ''' file name at the destination.
    ''' </summary>
    Dim FileNames As New ArrayList
    ''' <summary>
    ''' One tooltip per control, each given the same delays in Form1_Load.
    ''' </summary>
    Dim ToolTip1 As ToolTip
    Dim ToolTip2 As ToolTip
    Dim ToolTip3 As ToolTip
    Dim ToolTip4 As ToolTip
    Dim ToolTip5 As ToolTip
    Dim ToolTip6 As ToolTip
    '---------------------------------------------------------------------
    'フォームのロード
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The item order fixes each rule's SelectedIndex: 0 contains, 1 contains every
        ' comma-separated part, 2 does not contain, 3 equals, 4 starts with, 5 ends with, 6
        ' regular expression. BtnExcute_Click and saved condition files both depend on these
        ' numbers.
        Dim ComboBoxs() As ComboBox = {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8}
        For Each cmbox As ComboBox In ComboBoxs
            With cmbox
                .Items.Add("を含む")
                .Items.Add("を含む[コンマ区切りで複数指定]")
                .Items.Add("を含まない")
                .Items.Add("と一致する")
                .Items.Add("で始まる")
                .Items.Add("で終わる")
                .Items.Add("正規表現")
                ' Kind 0 is also the value BtnClear_Click resets to.
                .SelectedIndex = 0
            End With
        Next
        ToolTip1 = New ToolTip()
        ToolTip1.InitialDelay = 700           '700msec表示されるまで待機する
        ToolTip1.ReshowDelay = 500            '隣のコントロールにカーソルが移動し、ツールチップが非表示から表示に切り替わるまでの時間
        ToolTip1.AutoPopDelay = 5000          '5000msec間ツールチップを表示し続ける
        ToolTip1.ShowAlways = True            'フォームがアクティブでないときでもツールチップを表示するかどうか
        ToolTip1.SetToolTip(BtnOpenF, "サブフォルダも含めてファイルを取得します。")
        ToolTip2 = New ToolTip()
        ToolTip2.InitialDelay = 700 '700msec表示されるまで待機する
        ToolTip2.ReshowDelay = 500  '隣のコントロールにカーソルが移動し、ツールチップが非表示から表示に切り替わるまでの時間
        ToolTip2.AutoPopDelay = 5000 '5000msec間ツールチップを表示し続ける
        ToolTip2.ShowAlways = True 'フォームがアクティブでないときでもツールチップを表示するかどうか
        ToolTip2.SetToolTip(BtnDel, "選択されているファイルをリストから削除します。ファイルビューアをオフにするとスムーズにできます。")
        ToolTip3 = New ToolTip()
        ToolTip3.InitialDelay = 700 '700msec表示されるまで待機する
        ToolTip3.ReshowDelay = 500  '隣のコントロールにカーソルが移動し、ツールチップが非表示から表示に切り替わるまでの時間
        ToolTip3.AutoPopDelay = 5000 '5000msec間ツールチップを表示し続ける
        ToolTip3.ShowAlways = True 'フォームがアクティブでないときでもツールチップを表示するかどうか
        ToolTip3.SetToolTip(BtnCl, "リストをクリアし初期化します。")
        ToolTip4 = New ToolTip()
        ToolTip4.InitialDelay = 700 '700msec表示されるまで待機する
        ToolTip4.ReshowDelay = 500  '隣のコントロールにカーソルが移動し、ツールチップが非表示から表示に切り替わるまでの時間
        ToolTip4.AutoPopDelay = 5000 '5000msec間ツールチップを表示し続ける
        ToolTip4.ShowAlways = True 'フォームがアクティブでないときでもツールチップを表示するかどうか
        ToolTip4.SetToolTip(BtnDest, "実行前に必ず指定してください。")

        ToolTip5 = New ToolTip()
        ToolTip5.InitialDelay = 700 '700msec表示されるまで待機する
        ToolTip5.ReshowDelay = 500  '隣のコントロールにカーソルが移動し、ツールチップが非表示から表示に切り替わるまでの時間
        ToolTip5.AutoPopDelay = 5000 '5000msec間ツールチップを表示し続ける
        ToolTip5.ShowAlways = True 'フォームがアクティブでないときでもツールチップを表示するかどうか
        ToolTip5.SetToolTip(CheckBox1, "ファイルビューアを有効にします。")


        ToolTip6 = New ToolTip()
        ToolTip6.InitialDelay = 700 '700msec表示されるまで待機する
        ToolTip6.ReshowDelay = 500  '隣のコントロールにカーソルが移動し、ツールチップが非表示から表示に切り替わるまでの時間
        ToolTip6.AutoPopDelay = 5000 '5000msec間ツールチップを表示し続ける
        ToolTip6.ShowAlways = True 'フォームがアクティブでないときでもツールチップを表示するかどうか
        ToolTip6.SetToolTip(GroupBox1, "コピーの場合は条件が合うすべてのフォルダにコピーされます。")


    End Sub
    '---------------------------------------------------------------------
    'ファイル読込み　ダイアログ
    Private Sub BtnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOpen.Click
        ' Any failing statement is skipped, so one unreadable selection does not stop the rest
        ' from being added.
        On Error Resume Next
        Dim ofd As New OpenFileDialog
        ofd.InitialDirectory = "C:"
        ofd.Filter = "すべてのファイル(*.*)|*.*"
        ofd.Title = "整理対象の開くファイルを選択してください"
        ofd.Multiselect = True
        ' Files are appended without a duplicate check, so a file picked twice is listed twice and
        ' processed twice on execution.
        If ofd.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim FileName As String
            For Each FullPath As String In ofd.FileNames
                FullPaths.Add(FullPath)
                FileName = Path.GetFileName(FullPath)
                ListBox1.Items.Add(FileName)
                FileNames.Add(FileName)
            Next
        End If
    End Sub
    '---------------------------------------------------------------------
    'ドラッグ開始
    Private Sub ListBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBox1.DragEnter
        On Error Resume Next
        ' Only file drops are accepted; any other dragged data is refused.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub
    '---------------------------------------------------------------------
    'ドラッグ:ドロップ
    Private Sub ListBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBox1.DragDrop
        On Error Resume Next
        ' Dropped entries are full paths. A dropped folder becomes one entry under its own name
        ' and is not expanded the way BtnOpenF_Click expands folders.
        Dim s() As String = DirectCast(e.Data.GetData(DataFormats.FileDrop, False), String())
        Dim FileName As String
        For i As Integer = 0 To s.Length - 1
            FileName = Path.GetFileName(s(i))
            ListBox1.Items.Add(FileName)
            FileNames.Add(FileName)
            FullPaths.Add(s(i))
        Next
    End Sub
    '---------------------------------------------------------------------
    '終了ボタン押下
    Private Sub BntClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BntClose.Click
        On Error Resume Next
        Me.Close()
    End Sub
    '---------------------------------------------------------------------
    '実行
    Private Sub BtnExcute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcute.Click
        ' The three arrays line up by rule number, so index cnt gives the match text, subfolder
        ' name and match kind of the same rule.
        Dim TextBoxs() As TextBox = {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8}
        Dim FTextBoxs() As TextBox = {TextBoxF1, TextBoxF2, TextBoxF3, TextBoxF4, TextBoxF5, TextBoxF6, TextBoxF7, TextBoxF8}
        Dim ComboBoxs() As ComboBox = {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8}
        On Error Resume Next
        Dim result As String
        ' Counts the copies and moves made: in copy mode a file matched by three rules adds three.
        Dim RegResult As Integer = 0
        ' This check runs before anything on disk is touched.
        If TextBoxDest.Text = "" Then
            MsgBox("あて先フォルダを指定してください")
            Exit Sub
        End If
        ' The bar's value goes from 1 to Count as each file finishes the rule loop.
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = FileNames.Count

        Dim pcnt As Integer = 0
        Dim cnt As Integer
        ' Outer loop over files, inner loop over the eight rules, so one file can satisfy several
        ' rules.
        For i = 0 To FileNames.Count - 1
            For cnt = 0 To 7
                ' A rule with an empty subfolder name is skipped whatever its match text. Under
                ' kind 0, an empty match text matches every file, because Contains("") is true.
                If FTextBoxs(cnt).Text <> "" Then
                    ' Err is cleared for each rule, so the Err.Number checks below see only errors
                    ' from this rule's folder creation, matching and copy or move.
                    Err.Clear()
                    ' The subfolder is created even when no file matches; CreateDirectory does
                    ' nothing if it already exists.
                    Directory.CreateDirectory(TextBoxDest.Text & "\" & FTextBoxs(cnt).Text)
                    If ComboBoxs(cnt).SelectedIndex = 0 Then
                        ' Case-sensitive substring test: the text "img" matches "img_01.png" but
                        ' not "IMG_01.png".
                        If FileNames.Item(i).contains(TextBoxs(cnt).Text) Then
                            If RBtnCopy.Checked Then
                                ' The copy overwrites a same-named file already in the subfolder.
                                File.Copy(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i), True)
                            Else
                                ' A move fails if the target exists or an earlier rule already
                                ' moved the source. In move mode a file therefore lands under the
                                ' first rule that moves it, and later matches add nothing to the
                                ' count.
                                File.Move(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i))
                            End If
                            ' Only a copy or move that succeeded is counted.
                            If Err.Number = 0 Then RegResult += 1
                        End If
                    ElseIf ComboBoxs(cnt).SelectedIndex = 1 Then
                        ' Parts are not trimmed: "a, b" gives "a" and " b", and the second part
                        ' requires a leading space in the name.
                        Dim str() As String = Split(TextBoxs(cnt).Text, ",")
                        Dim RegResult2 As Integer = 0
                        For Each s As String In str
                            If FileNames.Item(i).contains(s) Then
                                RegResult2 += 1
                            End If
                        Next
                        ' Every part must occur. For "a,b", the name "ab.txt" counts 2 of 2 and
                        ' matches, while "a.txt" counts 1 and does not.
                        If RegResult2 = str.Count Then
                            If RBtnCopy.Checked Then
                                File.Copy(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i), True)
                            Else
                                File.Move(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i))
                            End If
                            If Err.Number = 0 Then RegResult += 1
                        End If
                    ElseIf ComboBoxs(cnt).SelectedIndex = 2 Then
                        ' This is the opposite of the kind 0 test, so an empty match text here
                        ' matches no file.
                        If Not FileNames.Item(i).contains(TextBoxs(cnt).Text) Then
                            If RBtnCopy.Checked Then
                                File.Copy(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i), True)
                            Else
                                File.Move(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i))
                            End If
                            If Err.Number = 0 Then RegResult += 1
                        End If
                    ElseIf ComboBoxs(cnt).SelectedIndex = 3 Then
                        ' Escaping makes the text literal, and both anchors require the whole
                        ' name, so "x.txt" matches only "x.txt" and not "ax.txt".
                        Dim r As New Regex("^" & Regex.Escape(TextBoxs(cnt).Text) & "$")
                        Dim m As Match = r.Match(FileNames.Item(i))

                        If m.Success Then
                            If RBtnCopy.Checked Then
                                File.Copy(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i), True)
                            Else
                                File.Move(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i))
                            End If
                            If Err.Number = 0 Then RegResult += 1
                        End If
                    ElseIf ComboBoxs(cnt).SelectedIndex = 4 Then
                        ' Anchored only at the start, so this is a prefix test: "scan" matches
                        ' "scan01.pdf".
                        Dim r As New Regex("^" & Regex.Escape(TextBoxs(cnt).Text))
                        Dim m As Match = r.Match(FileNames.Item(i))
                        If m.Success Then
                            If RBtnCopy.Checked Then
                                File.Copy(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i), True)
                            Else
                                File.Move(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i))
                            End If
                            If Err.Number = 0 Then RegResult += 1
                        End If
                    ElseIf ComboBoxs(cnt).SelectedIndex = 5 Then
                        ' Anchored only at the end: ".pdf" matches "scan01.pdf" but not
                        ' "scan01.pdf.bak".
                        Dim r As New Regex(Regex.Escape(TextBoxs(cnt).Text) & "$")
                        Dim m As Match = r.Match(FileNames.Item(i))
                        If m.Success Then
                            If RBtnCopy.Checked Then
                                File.Copy(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i), True)
                            Else
                                File.Move(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i))
                            End If
                            If Err.Number = 0 Then RegResult += 1
                        End If
                    ElseIf ComboBoxs(cnt).SelectedIndex = 6 Then
                        ' The text is used unescaped and unanchored, so it matches anywhere in the
                        ' name unless the user writes ^ or $. An invalid pattern raises an error
                        ' here, which Resume Next passes over.
                        Dim r As New Regex(TextBoxs(cnt).Text)
                        Dim m As Match = r.Match(FileNames.Item(i))
                        ' An invalid pattern matches no file.
                        If Err.Number = 0 AndAlso m.Success Then
                            If RBtnCopy.Checked Then
                                File.Copy(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i), True)
                            Else
                                File.Move(FullPaths.Item(i), TextBoxDest.Text & "\" & FTextBoxs(cnt).Text & "\" & FileNames.Item(i))
                            End If
                            If Err.Number = 0 Then RegResult += 1
                        End If
                    End If
                End If
            Next
            ' Progress advances once per file, whatever number of rules matched it.
            pcnt += 1
            ProgressBar1.Value = pcnt
        Next
        ' A moved file leaves all three lists at its own index; one whose move failed stays.
        If RBtnMove.Checked Then
            ' The loop runs backwards so that RemoveAt does not shift the indexes still to be
            ' visited.
            For i = FileNames.Count - 1 To 0 Step -1
                ' Whether the source path still exists decides removal, so an entry stays if no
                ' rule matched it or if every move of it failed.
                If Not File.Exists(FullPaths.Item(i)) And Not Directory.Exists(FullPaths.Item(i)) Then
                    FullPaths.RemoveAt(i)
                    FileNames.RemoveAt(i)
                    ListBox1.Items.RemoveAt(i)
                End If
            Next
        End If
        If RBtnCopy.Checked Then
            result = "個のファイルをコピーしました。"
        Else
            result = "個のファイルを移動しました。"
        End If
        ' For example, three counted copies show "3" followed by the copy message.
        LbResult.Text = RegResult & result
    End Sub
    '---------------------------------------------------------------------
    'ディレクトリ選択　ダイアログ
    Private Sub BtnDest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDest.Click
        ' The chosen folder goes into TextBoxDest, which BtnExcute_Click requires to be non-empty.
        Dim fbd As New FolderBrowserDialog
        On Error Resume Next

        fbd.Description = "振り分け先を指定してください"
        fbd.ShowNewFolderButton = True

        If fbd.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            TextBoxDest.Text = fbd.SelectedPath
        End If

    End Sub
    '--------------------------------------------------------------------
    'クリックした時
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        On Error Resume Next
        ' SelectedIndex is -1 when nothing is selected. The lookup then fails, Resume Next leaves
        ' LoadPath as Nothing, and the title ends with " - ".
        Dim LoadPath As String = FullPaths.Item(ListBox1.SelectedIndex)
        ' The browser loads the file only while CheckBox1 is ticked, so unticking it avoids a load
        ' on every selection change.
        If CheckBox1.Checked = True Then WebBrowser1.Navigate(LoadPath)
        Me.Text = Application.ProductName & " - " & LoadPath
    End Sub
    '---------------------------------------------------------------------
    '使用方法を開く
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        On Error Resume Next
        ' Opens the usage page with the system's default handler for web addresses.
        System.Diagnostics.Process.Start("http://help-pages.example/classifier.html")
    End Sub
    '---------------------------------------------------------------------
    '条件を保存
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        On Error Resume Next
        Dim sfd As New SaveFileDialog()

        ' The folder is created so the dialog's starting directory exists; BtnLoad_Click starts in
        ' the same folder.
        If Not Directory.Exists(Application.StartupPath & "\cls") Then Directory.CreateDirectory(Application.StartupPath & "\cls")

        sfd.FileName = "新しい条件.cls"
        sfd.InitialDirectory = Application.StartupPath & "\cls"

        sfd.Filter = _
            "clsファイル(*.cls)|*.cls"
        '[ファイルの種類]ではじめに選択されるものを指定する
        sfd.FilterIndex = 1
        sfd.Title = "条件を保存するファイル名を指定：拡張子はclsを使ってください。"
        sfd.RestoreDirectory = True
        sfd.OverwritePrompt = True
        sfd.CheckPathExists = True

        If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' Fixed 24-line layout: match texts 1 to 8, match-kind indexes 1 to 8, then subfolder
            ' names 1 to 8. BtnLoad_Click reads the lines back in exactly this order, so a change
            ' to one method must be made in the other too.
            Dim sw As New System.IO.StreamWriter(sfd.FileName)
            sw.WriteLine(TextBox1.Text)
            sw.WriteLine(TextBox2.Text)
            sw.WriteLine(TextBox3.Text)
            sw.WriteLine(TextBox4.Text)
            sw.WriteLine(TextBox5.Text)
            sw.WriteLine(TextBox6.Text)
            sw.WriteLine(TextBox7.Text)
            sw.WriteLine(TextBox8.Text)
            sw.WriteLine(ComboBox1.SelectedIndex)
            sw.WriteLine(ComboBox2.SelectedIndex)
            sw.WriteLine(ComboBox3.SelectedIndex)
            sw.WriteLine(ComboBox4.SelectedIndex)
            sw.WriteLine(ComboBox5.SelectedIndex)
            sw.WriteLine(ComboBox6.SelectedIndex)
            sw.WriteLine(ComboBox7.SelectedIndex)
            sw.WriteLine(ComboBox8.SelectedIndex)
            sw.WriteLine(TextBoxF1.Text)
            sw.WriteLine(TextBoxF2.Text)
            sw.WriteLine(TextBoxF3.Text)
            sw.WriteLine(TextBoxF4.Text)
            sw.WriteLine(TextBoxF5.Text)
            sw.WriteLine(TextBoxF6.Text)
            sw.WriteLine(TextBoxF7.Text)
            sw.WriteLine(TextBoxF8.Text)
            ' Closing flushes the buffered lines into the file.
            sw.Close()


        End If
    End Sub
    '---------------------------------------------------------------------
    '条件を読込
    Private Sub BtnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoad.Click
        On Error Resume Next
        Dim ofd As New OpenFileDialog()
        ofd.Filter = "clsファイル(*.cls)|*.cls"
        ofd.InitialDirectory = Application.StartupPath & "\cls"
        ofd.Title = "読み込む条件ファイルを選択してください"
        ofd.RestoreDirectory = True
        ofd.CheckFileExists = True
        ofd.CheckPathExists = True

        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Values are read by position only; nothing in the file marks which field a line
            ' belongs to.
            Dim sr As New System.IO.StreamReader(ofd.FileName)
            TextBox1.Text = sr.ReadLine()
            TextBox2.Text = sr.ReadLine()
            TextBox3.Text = sr.ReadLine()
            TextBox4.Text = sr.ReadLine()
            TextBox5.Text = sr.ReadLine()
            TextBox6.Text = sr.ReadLine()
            TextBox7.Text = sr.ReadLine()
            TextBox8.Text = sr.ReadLine()
            ' The line is converted implicitly to an Integer and must lie between 0 and 6, the
            ' item order set in Form1_Load. An out-of-range value raises an error that is skipped,
            ' leaving the previous selection.
            ComboBox1.SelectedIndex = sr.ReadLine()
            ComboBox2.SelectedIndex = sr.ReadLine()
            ComboBox3.SelectedIndex = sr.ReadLine()
            ComboBox4.SelectedIndex = sr.ReadLine()
            ComboBox5.SelectedIndex = sr.ReadLine()
            ComboBox6.SelectedIndex = sr.ReadLine()
            ComboBox7.SelectedIndex = sr.ReadLine()
            ComboBox8.SelectedIndex = sr.ReadLine()
            TextBoxF1.Text = sr.ReadLine()
            TextBoxF2.Text = sr.ReadLine()
            TextBoxF3.Text = sr.ReadLine()
            TextBoxF4.Text = sr.ReadLine()
            TextBoxF5.Text = sr.ReadLine()
            TextBoxF6.Text = sr.ReadLine()
            TextBoxF7.Text = sr.ReadLine()
            TextBoxF8.Text = sr.ReadLine()
            sr.Close()

        End If
    End Sub
    '---------------------------------------------------------------------
    '条件をクリア
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' This puts the rules back into the state Form1_Load leaves: empty texts and kind 0. The
        ' file list is left alone.
        On Error Resume Next
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 0
        ComboBox5.SelectedIndex = 0
        ComboBox6.SelectedIndex = 0
        ComboBox7.SelectedIndex = 0
        ComboBox8.SelectedIndex = 0
        TextBoxF1.Text = ""
        TextBoxF2.Text = ""
        TextBoxF3.Text = ""
        TextBoxF4.Text = ""
        TextBoxF5.Text = ""
        TextBoxF6.Text = ""
        TextBoxF7.Text = ""
        TextBoxF8.Text = ""
    End Sub
    '---------------------------------------------------------------------
    'ディレクトリ選択　ダイアログ　サブフォルダも含めてリストに追加する
    Private Sub BtnOpenF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOpenF.Click
        Dim fbd As New FolderBrowserDialog
        On Error Resume Next

        fbd.Description = "ソースフォルダを指定してください"
        ' Only an existing folder can be chosen as the source.
        fbd.ShowNewFolderButton = False

        If fbd.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim srcPath As String = fbd.SelectedPath
            ' Collects every file at every subfolder depth. The folders themselves are not listed,
            ' and each entry's name is its bare file name, so files with the same name in
            ' different subfolders share a destination path.
            Dim paths() As String = IO.Directory.GetFiles(srcPath, "*", IO.SearchOption.AllDirectories)
            Dim FileName As String
            For Each FullPath As String In paths
                FullPaths.Add(FullPath)
                FileName = Path.GetFileName(FullPath)
                ListBox1.Items.Add(FileName)
                FileNames.Add(FileName)
            Next
        End If
    End Sub

    ''' <summary>
    ''' All three lists are cleared together to keep their indexes aligned; the rules are untouched.
    ''' </summary>
    Private Sub BtnCl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCl.Click
        On Error Resume Next
        FullPaths.Clear()
        FileNames.Clear()
        ListBox1.Items.Clear()
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        On Error Resume Next
        ' This is -1 when nothing is selected. Every RemoveAt then fails and is skipped, so
        ' nothing is removed.
        Dim Index As Integer = ListBox1.SelectedIndex
        ListBox1.Items.RemoveAt(Index)
        FullPaths.RemoveAt(Index)
        FileNames.RemoveAt(Index)
    End Sub
End Class
