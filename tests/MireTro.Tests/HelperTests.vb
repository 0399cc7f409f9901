Imports Microsoft.Win32

''' <summary>ModelShare's shared helpers for names, files, folders, the registry and module flags.</summary>
Public Class HelperTests
    Sub New()
        Program.Ready()
    End Sub

    <Fact>
    Sub FileNameSymbolsAreFoundAndReplaced()
        ' Each of the nine characters Windows forbids in file names makes Ngfuhao方法警告 return
        ' False; a name with spaces, an underscore, a hyphen, brackets and a dot passes.
        For Each symbol In {"\", "/", ":", "*", "?", """", "<", ">", "|"}
            Assert.False(ModelShare.Ngfuhao方法警告("a" & symbol & "b"), symbol)
        Next
        Assert.True(ModelShare.Ngfuhao方法警告("a b_c-(1).txt"))

        ' Neither spaces nor underscores survive this variant, as the expected results show, and
        ' angle brackets become round ones.
        Assert.Equal("10x20,5-(a)", ModelShare.Ngfuhao方法替换_有空格下划线处理("10 x 20, 5 - <a>"))
        Assert.True(ModelShare.Ngfuhao方法替换_有空格下划线处理成功flag)
        Assert.Equal("a-b", ModelShare.Ngfuhao方法替换_有空格下划线处理("a b?"))
        Assert.Equal("a-b-c", ModelShare.Ngfuhao方法替换_有空格下划线处理("a_b:c"))
        Assert.Equal("plain", ModelShare.Ngfuhao方法替换_有空格下划线处理("plain"))
        ' The success flag reflects the latest call: True after input that had to change, False
        ' after "plain", which comes back as it was.
        Assert.False(ModelShare.Ngfuhao方法替换_有空格下划线处理成功flag)

        ' This variant keeps spaces and underscores; in "a/b|" the slash becomes a hyphen and
        ' nothing remains for the trailing bar.
        Assert.Equal("a b_(c)-d", ModelShare.Ngfuhao方法替换_无空格下划线处理("a b_<c>*d"))
        Assert.Equal("a-b", ModelShare.Ngfuhao方法替换_无空格下划线处理("a/b|"))
    End Sub

    <Fact>
    Sub NamesAndPathsAreSplit()
        Dim folder = Path.Combine(Path.GetTempPath(), "a")
        Dim file = Path.Combine(folder, "b.c.txt")
        ' For b.c.txt in folder a: CNVK gives the file name, CNVK_cnv drops only the last
        ' extension, CNVK_P gives the folder, and CNVK_CNVnoPath gives the full path without the
        ' extension, throwing ArgumentException when there is none.
        Assert.Equal("b.c.txt", ModelShare.CNVK(file))
        Assert.Equal("b.c", ModelShare.CNVK_cnv(file))
        Assert.Equal(folder, ModelShare.CNVK_P(file))
        Assert.Equal(Path.Combine(folder, "b.c"), ModelShare.CNVK_CNVnoPath(file))
        Assert.Throws(Of ArgumentException)(Function() ModelShare.CNVK_CNVnoPath("noextension"))
    End Sub

    <Fact>
    Sub TextFilesAreCreatedOnceAndReplaced()
        ' A fresh GUID name keeps each run from meeting an old file.
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        ModelShare.Txt文本处理(file, "创建", Nothing, "first line")
        ' A second 创建 leaves the existing text alone, 替换 swaps first for 1st, and the 追加 call as
        ' written is expected to leave the file unchanged.
        ModelShare.Txt文本处理(file, "创建", Nothing, "second")
        Assert.Equal("first line", System.IO.File.ReadAllText(file))
        ModelShare.Txt文本处理(file, "替换", "first", "1st")
        Assert.Equal("1st line", System.IO.File.ReadAllText(file))
        ModelShare.Txt文本处理(file, "追加", "line", "row")
        Assert.Equal("1st line", System.IO.File.ReadAllText(file))
        System.IO.File.Delete(file)
    End Sub

    <Fact>
    Sub FilesAndFoldersAreCreatedMovedAndDeleted()
        Dim root = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Dim nested = Path.Combine(root, "x", "y")
        ' Creates both missing levels and returns True, and returns True again when the folder
        ' already exists.
        Assert.True(ModelShare.如果路径不存在则创建路径(nested))
        Assert.True(Directory.Exists(nested))
        Assert.True(ModelShare.如果路径不存在则创建路径(nested))

        Dim file = Path.Combine(root, "f.txt")
        System.IO.File.WriteAllText(file, "x")
        ' CheckFileExistsWithTimeout returns a task, waited on with Result.
        Assert.True(ModelShare.CheckFileExistsWithTimeout(file).Result)
        ModelShare.Z_moveFile(file, Path.Combine(nested, "g.txt"))
        Assert.False(ModelShare.CheckFileExistsWithTimeout(file).Result)
        Assert.True(System.IO.File.Exists(Path.Combine(nested, "g.txt")))
        Assert.True(ModelShare.DeleteFile(Path.Combine(nested, "g.txt")))
        Assert.False(System.IO.File.Exists(Path.Combine(nested, "g.txt")))
        ' DeleteFile returns True for a file that does not exist.
        Assert.True(ModelShare.DeleteFile(Path.Combine(nested, "missing.txt")))

        ' keep holds an empty sub-folder and full holds a file; DeleteAllNothingDir removes the
        ' emptied x\y tree, spares keep with its empty child because it is the second argument,
        ' and spares full because it is not empty.
        Dim keep = Directory.CreateDirectory(Path.Combine(root, "keep", "empty")).Parent.FullName
        Directory.CreateDirectory(Path.Combine(root, "full"))
        System.IO.File.WriteAllText(Path.Combine(root, "full", "h.txt"), "h")
        ModelShare.DeleteAllNothingDir(root, keep)
        Assert.False(Directory.Exists(Path.Combine(root, "x")))
        Assert.True(Directory.Exists(Path.Combine(keep, "empty")))
        Assert.True(Directory.Exists(Path.Combine(root, "full")))

        ' These two helpers then remove the folders that were spared, root with all its contents.
        ModelShare.DeleteFolder(keep)
        Assert.False(Directory.Exists(keep))
        ModelShare.删除文件夹及子目录子文件(root)
        Assert.False(Directory.Exists(root))
    End Sub

    <Fact>
    Sub RandomTextTakesItsLengthFromTheSet()
        Dim text = ModelShare.R随机字符串(200)
        ' 200 characters, each a letter or digit; a length of 0 gives the empty string.
        Assert.Matches("^[A-Za-z0-9]{200}$", text)
        Assert.Equal("", ModelShare.R随机字符串(0))
    End Sub

    <Fact>
    Sub ModuleFlagsFollowTheLicenceFlags()
        ' With every flag off nothing is enabled; the flags are shared, so Finally turns them off
        ' again for other tests.
        Assert.Equal(0, ModelShare.ModelEn_OnlyRge())
        Assert.False(ModelShare.C端模块可用())
        Assert.False(ModelShare.U端模块可用())
        Try
            ModelShare.Continueﾗｲセンス = True
            Assert.Equal(1, ModelShare.ModelEn_OnlyRge())
            ' Flag 9 enables the U module; flag 10, or flag 6, enables the C module and makes U
            ' unavailable even with flag 9 still set.
            ModelShare.Continueﾗｲセンス9 = True
            Assert.True(ModelShare.U端模块可用())
            ModelShare.Continueﾗｲセンス10 = True
            Assert.True(ModelShare.C端模块可用())
            Assert.False(ModelShare.U端模块可用())
            ModelShare.Continueﾗｲセンス10 = False
            ModelShare.Continueﾗｲセンス6 = True
            Assert.True(ModelShare.C端模块可用())
            Assert.False(ModelShare.U端模块可用())
        Finally
            ModelShare.Continueﾗｲセンス = False
            ModelShare.Continueﾗｲセンス6 = False
            ModelShare.Continueﾗｲセンス9 = False
        End Try
    End Sub

    <Fact>
    Sub InstalledSoftwareIsFoundInTheUninstallEntries()
        Dim uninstall = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
        Dim entry = Guid.NewGuid().ToString("B")
        ' Writing under HKEY_LOCAL_MACHINE needs administrator rights on Windows; the GUID name
        ' keeps the key apart from real entries, and Finally deletes it.
        Using key = Registry.LocalMachine.CreateSubKey(uninstall & "\" & entry)
            key.SetValue("DisplayName", "Drafting Suite 2024 SP1")
            key.SetValue("InstallLocation", "C:\Program Files\Drafting Suite\")
        End Using
        Try
            ' A name that is part of the DisplayName finds the entry and returns its
            ' InstallLocation with the trailing backslash; the lowercase name finds nothing, so
            ' the match is case-sensitive.
            Assert.Equal("C:\Program Files\Drafting Suite\", ModelShare.SoftPath_Check("Drafting Suite 2024"))
            Assert.Null(ModelShare.SoftPath_Check("drafting suite"))
        Finally
            Registry.LocalMachine.DeleteSubKeyTree(uninstall & "\" & entry)
        End Try
    End Sub
End Class
