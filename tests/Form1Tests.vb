Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as the program builds it. Each test gets its own folder, since xunit makes a new
''' instance of the class for every test.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' Each instance draws a fresh Guid, so no two tests share this folder; it is only created when
    ''' Drop or a test calls Directory.CreateDirectory.
    ''' </summary>
    Private ReadOnly Work As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())

    ''' <summary>
    ''' Show makes the form run its Load event and create its controls before a test reads the
    ''' combos or fires handlers.
    ''' </summary>
    Private Function Shown() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    ' Creates the files in Work\src and drops them on the list through the control's DragDrop event.
    Private Function Drop(form As Form1, ParamArray names() As String) As String()
        Directory.CreateDirectory(Path.Combine(Work, "src"))
        Dim paths = names.Select(Function(n) Path.Combine(Work, "src", n)).ToArray()
        For Each p In paths
            ' Each file gets its own full path as its text, so it exists and is not empty.
            File.WriteAllText(p, p)
        Next
        ' A FileDrop DataObject carries the full paths; key state, x and y are all zero because
        ' the handler is only given the data.
        Dim args As New DragEventArgs(New DataObject(DataFormats.FileDrop, paths), 0, 0, 0, DragDropEffects.All, DragDropEffects.All)
        ' OnDragDrop is protected on Control, so reflection raises DragDrop on ListBox1
        ' synchronously, without a real mouse drag.
        GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.ListBox1, {args})
        Return paths
    End Function

    ' Answers the next dialog as a user would: types the path into its file name box, if given,
    ' and presses its default button.
    Private Sub Answer(owner As Form, Optional path As String = Nothing)
        ' Callers must arm this before the click that opens a modal dialog, since ShowDialog
        ' blocks the test; the WinForms timer keeps ticking inside the dialog's message loop on
        ' the UI thread.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    If dialog IsNot owner Then
                        ' Stopping before answering keeps later ticks from acting on another form
                        ' once this dialog closes.
                        timer.Stop()
                        ' The file name box is taken to be the first ComboBox with DropDown style;
                        ' First throws if the dialog has none.
                        If path IsNot Nothing Then dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                        ' The cast throws if the AcceptButton is not a Button.
                        CType(dialog.AcceptButton, Button).PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Only file names directly in the folder are returned, not subfolders; GetFiles gives no set
    ''' order, so the move test sorts.
    ''' </summary>
    Private Function Listed(folder As String) As String()
        Return Directory.GetFiles(folder).Select(AddressOf Path.GetFileName).ToArray()
    End Function

    ''' <summary>
    ''' ComboBox indexes 0 to 6 select these conditions in order; the other tests set rules by those
    ''' indexes.
    ''' </summary>
    <Fact>
    Public Sub StartOffersTheSevenConditionsInEveryList()
        Using form = Shown()
            Dim kinds = {"を含む", "を含む[コンマ区切りで複数指定]", "を含まない", "と一致する", "で始まる", "で終わる", "正規表現"}
            For Each combo In {form.ComboBox1, form.ComboBox2, form.ComboBox3, form.ComboBox4, form.ComboBox5, form.ComboBox6, form.ComboBox7, form.ComboBox8}
                Assert.Equal(kinds, combo.Items.Cast(Of String)())
                Assert.Equal(0, combo.SelectedIndex)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DroppedFilesAreListedAndTheSelectedOneNamesItsPathInTheTitle()
        Using form = Shown()
            Dim paths = Drop(form, "a.txt", "b.txt")
            Assert.Equal({"a.txt", "b.txt"}, form.ListBox1.Items.Cast(Of String)())
            form.ListBox1.SelectedIndex = 1
            ' The title shows the full path while the list shows only names, so the form must keep
            ' paths in step with the list.
            Assert.Equal("Classifier - " & paths(1), form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyPutsEachFileInTheFolderOfEveryRuleItMatches()
        Using form = Shown()
            ' Expected copies: report_2023.txt matches rules 1, 2, 5 and 7, four copies; notes.md
            ' matches rules 3, 4 and 6, three copies; 4 + 3 = 7.
            Dim paths = Drop(form, "report_2023.txt", "notes.md", "gone.md")
            ' gone.md is listed but deleted before 実行, so its copies fail and are not counted.
            File.Delete(paths(2))
            Dim dest = Path.Combine(Work, "dest")
            form.TextBoxDest.Text = dest
            form.TextBox1.Text = "2023" : form.TextBoxF1.Text = "contains"
            form.TextBox2.Text = "report,2023" : form.ComboBox2.SelectedIndex = 1 : form.TextBoxF2.Text = "all"
            form.TextBox3.Text = "report" : form.ComboBox3.SelectedIndex = 2 : form.TextBoxF3.Text = "not"
            form.TextBox4.Text = "notes.md" : form.ComboBox4.SelectedIndex = 3 : form.TextBoxF4.Text = "equals"
            form.TextBox5.Text = "rep" : form.ComboBox5.SelectedIndex = 4 : form.TextBoxF5.Text = "starts"
            form.TextBox6.Text = ".md" : form.ComboBox6.SelectedIndex = 5 : form.TextBoxF6.Text = "ends"
            form.TextBox7.Text = "\d+" : form.ComboBox7.SelectedIndex = 6 : form.TextBoxF7.Text = "regex"
            ' Rule 8 matches every file but names no folder, so it is skipped.
            form.BtnExcute.PerformClick()
            For Each folder In {"contains", "all", "starts", "regex"}
                Assert.Equal({"report_2023.txt"}, Listed(Path.Combine(dest, folder)))
            Next
            For Each folder In {"not", "equals", "ends"}
                Assert.Equal({"notes.md"}, Listed(Path.Combine(dest, folder)))
            Next
            ' No file lands in the destination root itself, only in the rule folders.
            Assert.Empty(Listed(dest))
            ' Copying leaves both surviving sources in place.
            Assert.True(File.Exists(paths(0)) And File.Exists(paths(1)))
            Assert.Equal("7個のファイルをコピーしました。", form.LbResult.Text)
            ' The maximum counts all three listed files, the deleted gone.md included.
            Assert.Equal(3, form.ProgressBar1.Maximum)
            Assert.Equal(3, form.ProgressBar1.Value)
        End Using
    End Sub

    <Fact>
    Public Sub ExecuteWithoutADestinationAsksForItAndCopiesNothing()
        Using form = Shown()
            Drop(form, "a.txt")
            form.TextBoxF1.Text = "all"
            ' No path is given, so the prompt is only accepted.
            Answer(form)
            form.BtnExcute.PerformClick()
            Assert.Equal("", form.LbResult.Text)
            ' Only src stands under Work, so no destination folder was made.
            Assert.Equal({"src"}, Directory.GetDirectories(Work).Select(AddressOf Path.GetFileName))
        End Using
    End Sub

    <Fact>
    Public Sub MoveTakesMovedFilesOffTheListAndKeepsTheRestInStep()
        Using form = Shown()
            Dim paths = Drop(form, "a.txt", "b.txt", "c.log")
            Dim moved = Path.Combine(Work, "dest", "moved")
            ' b.txt already stands in the folder, so its move fails: it stays listed and is not counted.
            Directory.CreateDirectory(moved)
            File.WriteAllText(Path.Combine(moved, "b.txt"), "")
            form.TextBoxDest.Text = Path.Combine(Work, "dest")
            ' Index 5 is the ends-with condition, so a.txt and b.txt match and c.log does not.
            form.TextBox1.Text = ".txt" : form.ComboBox1.SelectedIndex = 5 : form.TextBoxF1.Text = "moved"
            ' Rule 2's pattern is invalid, so it takes no file.
            form.TextBox2.Text = "*.log" : form.ComboBox2.SelectedIndex = 6 : form.TextBoxF2.Text = "bad"
            form.RBtnMove.Checked = True
            form.BtnExcute.PerformClick()
            Assert.False(File.Exists(paths(0)))
            ' The b.txt here is the file written beforehand, not the one from the list.
            Assert.Equal({"a.txt", "b.txt"}, Listed(moved).OrderBy(Function(n) n))
            Assert.Empty(Listed(Path.Combine(Work, "dest", "bad")))
            ' Only a.txt left the list, so the count is 1 and the remaining titles below show the
            ' hidden paths shifted with it.
            Assert.Equal({"b.txt", "c.log"}, form.ListBox1.Items.Cast(Of String)())
            form.ListBox1.SelectedIndex = 0
            Assert.Equal("Classifier - " & paths(1), form.Text)
            form.ListBox1.SelectedIndex = 1
            Assert.Equal("Classifier - " & paths(2), form.Text)
            Assert.Equal("1個のファイルを移動しました。", form.LbResult.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedEntryAndClearEmptiesTheList()
        Using form = Shown()
            Dim paths = Drop(form, "a.txt", "b.txt", "c.txt")
            form.ListBox1.SelectedIndex = 0
            form.BtnDel.PerformClick()
            Assert.Equal({"b.txt", "c.txt"}, form.ListBox1.Items.Cast(Of String)())
            form.ListBox1.SelectedIndex = 1
            ' After index 0 is deleted, index 1 must name c.txt, so the path list shrank in step.
            Assert.Equal("Classifier - " & paths(2), form.Text)
            form.BtnCl.PerformClick()
            Assert.Empty(form.ListBox1.Items)
            ' After Clear, a new drop starts again at index 0 with its own path.
            Dim added = Drop(form, "d.txt")
            form.ListBox1.SelectedIndex = 0
            Assert.Equal("Classifier - " & added(0), form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheRulesAndCloseEndsTheProgram()
        ' No Using here, because the close button already disposes the form.
        Dim form = Shown()
        form.TextBox8.Text = "x" : form.ComboBox8.SelectedIndex = 6 : form.TextBoxF8.Text = "y"
        form.BtnClear.PerformClick()
        Assert.Equal({"", "0", ""}, {form.TextBox8.Text, form.ComboBox8.SelectedIndex.ToString(), form.TextBoxF8.Text})
        form.BntClose.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub RulesSavedToAClsFileLoadBack()
        Using form = Shown()
            Dim cls = Path.Combine(Work, "rules.cls")
            Directory.CreateDirectory(Work)
            form.TextBox1.Text = "2023" : form.ComboBox1.SelectedIndex = 1 : form.TextBoxF1.Text = "reports"
            form.TextBox8.Text = "\d" : form.ComboBox8.SelectedIndex = 6 : form.TextBoxF8.Text = "numbered"
            ' Armed before the click, since the save dialog blocks until answered.
            Answer(form, cls)
            form.BtnSave.PerformClick()
            Dim lines = File.ReadAllLines(cls)
            Assert.Equal(24, lines.Length)
            Assert.Equal({"2023", "\d", "1", "6", "reports", "numbered"}, {lines(0), lines(7), lines(8), lines(15), lines(16), lines(23)})
            ' Clearing first shows that the values checked next came from the file.
            form.BtnClear.PerformClick()
            Answer(form, cls)
            form.BtnLoad.PerformClick()
            Assert.Equal({"2023", "1", "reports"}, {form.TextBox1.Text, form.ComboBox1.SelectedIndex.ToString(), form.TextBoxF1.Text})
            Assert.Equal({"\d", "6", "numbered"}, {form.TextBox8.Text, form.ComboBox8.SelectedIndex.ToString(), form.TextBoxF8.Text})
        End Using
    End Sub
End Class
