Imports System.Text.RegularExpressions

''' <summary>
''' Mono here cannot shell-open a file, folder or address, so these check the work up to
''' Process1.Start and the path or address handed to it.
''' </summary>
Public Class DocumentTests

    ''' <summary>
    ''' This info file has no phone or fax line and an empty note, and it must still open.
    ''' </summary>
    Private Const Info As String = "名称:田中商店" & vbLf & "住所:東京都千代田区1-1" & vbLf & "地図:http://maps.example/tanaka" & vbLf & "備考:" & vbLf

    <Fact>
    Public Sub Document_CopiesTheTemplateIntoTheClientsFolderAndListsIt()
        Using o As New Office("顧客")
            Dim templates As String = Path.Combine(o.Root, "ひな形")
            Dim others As String = Path.Combine(o.Root, "その他")
            Directory.CreateDirectory(templates)
            Directory.CreateDirectory(others)
            File.WriteAllText(Path.Combine(templates, "見積書.xlsx"), "見積")
            File.WriteAllText(Path.Combine(others, "請求書.docx"), "請求")
            Dim folder As String = o.Client("顧客", "田中商店", #3/4/2024 10:20:30 AM#, Info)
            ' Settings must run before Start, because Start writes the shipped settings only when
            ' no settings file exists yet.
            o.Settings("書類1のファイル:" & Path.Combine(templates, "見積書.xlsx"), "書類8のフォルダ:" & others)
            Dim f = o.Start()
            Office.Click(f.Label101)

            ' shorui1 copies the set template into the client's 書類 folder.
            Office.Click(f.shorui1)
            Dim made As String = Path.GetFileName(Directory.GetFiles(Path.Combine(folder, "書類")).Single())
            ' The copy is named from the template name, the client name and a fourteen-digit
            ' stamp, joined by underscores, and keeps the extension.
            Assert.Matches("^見積書_田中商店_\d{14}\.xlsx$", made)
            Assert.Equal("見積", File.ReadAllText(Path.Combine(folder, "書類", made)))
            ' The path handed to Process1 is built from the main folder with backslashes, so it is
            ' compared as a plain string.
            Assert.Equal(o.Main & "\顧客\田中商店\書類\" & made, f.Process1.StartInfo.FileName)
            Assert.Equal(made, f.ListView1.Items(0).Text)

            ' Button 8 names a folder, so it opens a file dialog there; the reply picks the file
            ' to copy.
            Using a As New Answers(Path.Combine(others, "請求書.docx"))
                Office.Click(f.shorui8)
            End Using
            Assert.Single(Directory.GetFiles(Path.Combine(folder, "書類"), "請求書_田中商店_*.docx"))
            ' The list holds both copies after the second click.
            Assert.Equal(2, f.ListView1.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Document_AMissingTemplateOrOneWithoutExtensionIsRefused()
        Using o As New Office("顧客")
            ' This is a file, not a folder, and it has no extension; Root holds no dot, so nothing
            ' in its path looks like one.
            File.WriteAllText(Path.Combine(o.Root, "ひな形"), "x")
            Dim folder As String = o.Client("顧客", "田中商店", #3/4/2024 10:20:30 AM#, Info)
            ' Button 1 points at a file that does not exist, and button 2 points at the
            ' extensionless file.
            o.Settings("書類1のファイル:" & Path.Combine(o.Root, "ない.xlsx"), "書類2のファイル:" & Path.Combine(o.Root, "ひな形"))
            Dim f = o.Start()
            Office.Click(f.Label101)

            Using a As New Answers("OK", "OK")
                Office.Click(f.shorui1)
                Office.Click(f.shorui2)
                Assert.Equal({"指定されたファイルはありませんでした。設定しなおしてください。",
                              "拡張子のないファイルなので開けませんでした。設定しなおしてください。"}, a.Messages)
            End Using
            ' Neither refusal copies anything into 書類.
            Assert.Empty(Directory.GetFiles(Path.Combine(folder, "書類")))
        End Using
    End Sub

    <Fact>
    Public Sub Folders_AreMadeIfMissingAndTheirFilesOpenOnDoubleClick()
        Using o As New Office("顧客")
            Dim folder As String = Path.Combine(o.Main, "顧客", "田中商店")
            Directory.CreateDirectory(Path.Combine(folder, "書類"))
            File.WriteAllText(Path.Combine(folder, "書類", "契約書.pdf"), "x")
            ' The folder has 書類 but not 写真, which shows that a button makes its folder when it is
            ' missing.
            o.Client("顧客", "田中商店", #3/4/2024 10:20:30 AM#)
            Dim f = o.Start()
            Office.Click(f.Label101)
            Dim clientPath As String = o.Main & "\顧客\田中商店\"

            ' The folder is made and the path is set before the open throws, so both checks still
            ' hold after the throw.
            Assert.ThrowsAny(Of Exception)(Sub() Office.Click(f.Button203))
            Assert.True(Directory.Exists(Path.Combine(folder, "写真")))
            Assert.Equal(clientPath & "写真", f.Process1.StartInfo.FileName)
            Assert.ThrowsAny(Of Exception)(Sub() Office.Click(f.Button202))
            Assert.Equal(clientPath & "書類", f.Process1.StartInfo.FileName)

            f.ListView1.Items(0).Selected = True
            ' A row opens through OnMouseDoubleClick, with a left button and two clicks, on the
            ' selected item.
            Office.Raise(f.ListView1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
            Assert.Equal(clientPath & "書類\契約書.pdf", f.Process1.StartInfo.FileName)

            File.WriteAllText(Path.Combine(folder, "写真", "外観.jpg"), "x")
            ' Leaving without edits opens no box, and reopening reads 写真 again, so the new file
            ' shows in ListView2.
            Office.Click(f.Button1)
            Office.Click(f.Label101)
            f.ListView2.Items(0).Selected = True
            Office.Raise(f.ListView2, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
            Assert.Equal(clientPath & "写真\外観.jpg", f.Process1.StartInfo.FileName)
        End Using
    End Sub

    <Fact>
    Public Sub Maps_PutTheAddressOnTheClipboardAndOpenTheMapAddress()
        Using o As New Office("顧客")
            o.Client("顧客", "田中商店", #3/4/2024 10:20:30 AM#, Info)
            o.Settings("地図サイト:http://maps.example/")
            Dim f = o.Start()
            Office.Click(f.Label101)
            ' Button201 puts the client's address on the clipboard and opens the client's own map
            ' line, not the map site from the settings.
            Office.Click(f.Button201)
            Assert.Equal("東京都千代田区1-1", Clipboard.GetText())
            Assert.Equal("http://maps.example/tanaka", f.Process1.StartInfo.FileName)

            Office.Click(f.Button2)
            ' On the new-client screen, Button10 opens the map site from the settings instead.
            Office.Click(f.Button10)
            Assert.Equal("http://maps.example/", f.Process1.StartInfo.FileName)
        End Using
    End Sub

End Class
