''' <summary>
''' Constructs the form in two xUnit facts, checking its title, note label and icon, and that its
''' file list shows only the files of the current directory in name order.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub WindowOpensWithTitleNoteAndIcon()
        Using form As New TeldaNix.Form1()
            Assert.Equal("Oblemexs Downloader", form.Text)
            Assert.StartsWith("Links sehen Sie die Downloadseite", form.Controls.Find("Label2", True).Single().Text)
            ' The icon is compared by size only, read back from the form's own resources.
            Dim icon = New ComponentModel.ComponentResourceManager(GetType(TeldaNix.Form1)).GetObject("$this.Icon")
            Assert.Equal(CType(icon, Drawing.Icon).Size, form.Icon.Size)
        End Using
    End Sub

    <Fact>
    Public Sub FileListListsTheFilesOfTheCurrentFolderInNameOrder()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' The subfolder must not show up in the list.
        Directory.CreateDirectory(Path.Combine(folder, "Unterordner"))
        File.WriteAllText(Path.Combine(folder, "setup.exe"), "")
        File.WriteAllText(Path.Combine(folder, "Liesmich"), "")
        ' The current directory is process-wide, so it is saved here and restored in Finally.
        Dim before = Directory.GetCurrentDirectory()
        Directory.SetCurrentDirectory(folder)
        Try
            Using form As New TeldaNix.Form1()
                Dim list = CType(form.Controls.Find("FileListBox1", True).Single(), ListBox)
                Assert.Equal({"Liesmich", "setup.exe"}, list.Items.Cast(Of String)())
            End Using
        Finally
            Directory.SetCurrentDirectory(before)
            ' Deleting recursively also removes the subfolder.
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
