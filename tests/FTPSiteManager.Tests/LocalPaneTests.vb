''' <summary>
''' Exercises the local file pane against the empty temporary folder in MainWindow.LocalRoot. It
''' calls FormMain's handlers by name on the UI thread, then reads back the sorted rows of lvwLocal
''' and LmSystemCombo1.CurrentDir. Any confirmation the code asks for is answered Yes or OK by the
''' harness.
''' </summary>
Public Class LocalPaneTests
    <Fact>
    Public Sub ListsOpensAndLeavesLocalFolders()
        Using main As New MainWindow()
            File.WriteAllText(Path.Combine(main.LocalRoot, "page.htm"), New String("x"c, 3000))
            Directory.CreateDirectory(Path.Combine(main.LocalRoot, "img", "small"))
            main.Run("RefreshLocalFiles")
            Assert.Equal({"img", "page.htm"}, main.Rows(main.Form.lvwLocal))
            Dim cells As String() = main.Cells(main.Form.lvwLocal, "page.htm")
            Assert.Equal("3 KB", cells(1))
            ' The date column, at index 3, shows the file's local write time to the second.
            Assert.Equal(Format(File.GetLastWriteTime(Path.Combine(main.LocalRoot, "page.htm")), "yyyy-MM-dd HH:mm:ss"), cells(3))
            main.SelectRows(main.Form.lvwLocal, "img")
            ' A double-click opens the selected folder. CurrentDir then ends with a separator,
            ' just as LocalRoot does.
            main.Run("lvwLocal_DoubleClick", main.Form.lvwLocal, EventArgs.Empty)
            Assert.Equal(Path.Combine(main.LocalRoot, "img") & Path.DirectorySeparatorChar, Ui.Run(Function() main.Form.LmSystemCombo1.CurrentDir))
            Assert.Equal({"small"}, main.Rows(main.Form.lvwLocal))
            ' Going up from img should return exactly to LocalRoot and list it again.
            main.Run("butUpDirXP_Click", Nothing, EventArgs.Empty)
            Assert.Equal(main.LocalRoot, Ui.Run(Function() main.Form.LmSystemCombo1.CurrentDir))
            Assert.Equal({"img", "page.htm"}, main.Rows(main.Form.lvwLocal))
        End Using
    End Sub

    <Fact>
    Public Sub DeletesAFolderTreeAfterConfirmation()
        Using main As New MainWindow()
            Dim tree As String = Path.Combine(main.LocalRoot, "tree")
            Directory.CreateDirectory(Path.Combine(tree, "sub", "deep"))
            File.WriteAllText(Path.Combine(tree, "sub", "deep", "f.txt"), "f")
            File.WriteAllText(Path.Combine(tree, "g.txt"), "g")
            File.WriteAllText(Path.Combine(main.LocalRoot, "keep.txt"), "k")
            main.Run("RefreshLocalFiles")
            main.SelectRows(main.Form.lvwLocal, "tree")
            Ui.Seen.Clear()
            ' No handler is given, so the harness answers the confirmation Yes.
            main.Run("mnuLocalDelete_Click", Nothing, EventArgs.Empty)
            Assert.False(Directory.Exists(tree))
            Assert.Equal({"keep.txt"}, main.Rows(main.Form.lvwLocal))
            ' The single entry shows that the whole tree, nested file included, is removed after
            ' one confirmation and not one per item.
            Assert.Single(Ui.Seen)
        End Using
    End Sub
End Class
