' Keeps client records as folders under the root folder MainF, with one category folder per tab
' (SubF01 to SubF05). Each client folder holds a "<name>_情報.txt" file of key:value lines and two
' subfolders, 書類 and 写真. 宛先読込 reads that file into the edit panel (TextBox201 to TextBox207), and
' 情報記録 writes it back from either the edit panel or the new-entry panel (TextBox0201 to
' TextBox0207), renaming the folder when the name changed. Every edit handler sets ch, and the
' panel VisibleChanged handlers and the document buttons check ch to offer a save before moving
' on, with SaveOnLeave gating the shinki and settei prompts. 書類表示 copies a template into the
' client's 書類 folder under a timestamped name and opens it, while the settings handlers fill path
' boxes and use ComboBox2 with CategoryBoxNo to fill the category boxes.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Captured once, when the form instance is created, from the process working directory at that
    ''' moment.
    ''' </summary>
    Public StartDir As String = Directory.GetCurrentDirectory
    ''' <summary>
    ''' Root of all client paths: every path here starts with MainF &amp; "\" &amp; category.
    ''' Button101 replaces it as soon as a folder is chosen.
    ''' </summary>
    Dim MainF As String
    ''' <summary>
    ''' Each call to 顧客リスト in this file is preceded by PageNo = 1, so a list rebuilt from here
    ''' always starts at its first page.
    ''' </summary>
    Dim PageNo As Integer = 1
    ''' <summary>
    ''' SubF01 to SubF05 hold the category folder names for tab numbers 1 to 5, as mapped in 宛先読込
    ''' and in the refresh at the end of 情報記録.
    ''' </summary>
    Dim SubF01 As String = ""
    Dim SubF02 As String = ""
    Dim SubF03 As String = ""
    Dim SubF04 As String = ""
    Dim SubF05 As String = ""
    ''' <summary>
    ''' Pending-edit flag: every TextChanged handler of both panels and the picker handler set it to
    ''' True. It is cleared after a save, after a declined save, and whenever a panel is shown or
    ''' hidden.
    ''' </summary>
    Dim ch As Boolean
    ''' <summary>
    ''' Read and cleared by shinki_VisibleChanged and settei_VisibleChanged, and cleared by Button5.
    ''' Only while it is True do those handlers ask to save or store the settings.
    ''' </summary>
    Dim SaveOnLeave As Boolean = False
    ''' <summary>
    ''' CategoryBoxNo is 0 when no box is waiting, and 1 to 5 for TextBox3119 to TextBox3123.
    ''' </summary>
    Dim CategoryBoxNo As Integer
    ''' <summary>
    ''' Name as last loaded or saved. 情報記録 compares it with the name box to detect a rename, and the
    ''' name checks restore it after a refused name.
    ''' </summary>
    Dim LoadedName As String

    ''' <summary>
    ''' Labels 5103 to 5107 each show a client name, and clicking one loads that client from
    ''' category 5.
    ''' </summary>
    Friend WithEvents Label5107 As System.Windows.Forms.Label
    Friend WithEvents Label5106 As System.Windows.Forms.Label
    Friend WithEvents Label5105 As System.Windows.Forms.Label
    Friend WithEvents Label5104 As System.Windows.Forms.Label
    Friend WithEvents Label5103 As System.Windows.Forms.Label
    Friend WithEvents TextBox206 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    ''' <summary>
    ''' Opens folders, files and URLs: each caller sets StartInfo.FileName and then calls Start.
    ''' </summary>
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents TextBox207 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox0207 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox0206 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' All five label handlers pass TabNo 5, so the clicked name is looked up only in the SubF05
    ''' folder.
    ''' </summary>
    Private Sub Label5103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5103.Click
        宛先読込(Label5103.Text, 5)

    End Sub

    Private Sub Label5104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5104.Click
        宛先読込(Label5104.Text, 5)
    End Sub

    Private Sub Label5105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5105.Click
        宛先読込(Label5105.Text, 5)
    End Sub

    Private Sub Label5106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5106.Click
        宛先読込(Label5106.Text, 5)
    End Sub

    Private Sub Label5107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5107.Click
        宛先読込(Label5107.Text, 5)


    End Sub

    ''' <summary>
    ''' Loads a client's info file into the edit panel. TabNo 1 to 5 picks the category folder
    ''' SubF01 to SubF05. The path is MainF\&lt;category&gt;\&lt;name&gt;\&lt;name&gt;_情報.txt.
    ''' </summary>
    Private Sub 宛先読込(ByVal ClientName As String, ByVal TabNo As Integer)

        ' For a TabNo outside 1 to 5, Category stays Nothing, which concatenates as an empty
        ' string, so the check below then tests MainF itself.
        Dim Category As String

        Select Case TabNo
            Case 1
                Category = SubF01

            Case 2
                Category = SubF02

            Case 3
                Category = SubF03

            Case 4
                Category = SubF04

            Case 5
                Category = SubF05

        End Select
        ' A missing category folder leaves the panel exactly as it was.
        If Not Directory.Exists(MainF & "\" & Category) Then Exit Sub

        Dim line As String

        Dim InfoFile As String = MainF & "\" & Category & "\" & ClientName & "\" & ClientName & _
            "_情報.txt"

        ' With no info file, the name comes from the argument and the other boxes get placeholder
        ' words and a default map URL instead of being cleared.
        If File.Exists(InfoFile) = False Then
            TextBox201.Text = ClientName
            TextBox203.Text = "住所"
            TextBox204.Text = "電話"
            TextBox205.Text = "ファクス"
            TextBox206.Text = "備考"
            TextBox207.Text = "http://maps.google.co.jp/maps?hl=ja&tab=wl"
        Else
            Dim reader As System.IO.StreamReader
            ' Encoding.Default matches the writer in 情報記録, so non-ASCII text reads back unchanged.
            reader = New System.IO.StreamReader(InfoFile, _
                                                System.Text.Encoding.Default)
            line = reader.ReadLine
            ' In VB, comparing a string with Nothing is also True for "", so an empty line stops
            ' the loop just as end of file does.
            Do Until line = Nothing
                ' Each two-character key is followed by a colon, so the value starts at index 3.
                ' For example, "電話:123" gives "123".
                If line.Substring(0, 2) = "名称" Then
                    TextBox201.Text = line.Substring(3)
                Else
                    If line.Substring(0, 2) = "住所" Then
                        TextBox203.Text = line.Substring(3)
                    Else
                        If line.Substring(0, 2) = "電話" Then
                            TextBox204.Text = line.Substring(3)
                        Else
                            ' ファクス has four characters, so after its colon the value starts at
                            ' index 5.
                            If line.StartsWith("ファクス", StringComparison.Ordinal) Then
                                TextBox205.Text = line.Substring(5)
                            Else
                                If line.Substring(0, 2) = "地図" Then
                                    TextBox207.Text = line.Substring(3)
                                Else
                                    If line.Substring(0, 2) = "備考" Then
                                        TextBox206.Text = line.Substring(3)
                                        ' 備考 is written last and may span several lines, so its
                                        ' first line is joined with the rest of the file. For
                                        ' example, a file ending "備考:a" CRLF "b" CRLF gives "a"
                                        ' CRLF "b" CRLF, and the trim below leaves "a" CRLF "b".
                                        line = TextBox206.Text & vbCrLf & reader.ReadToEnd
                                        ' The line break that 情報記録 writes after the note ends the
                                        ' file and is not part of the note.
                                        If line.EndsWith(vbLf) Then line = line.Remove(line.Length - 1).TrimEnd(ChrW(13))
                                        TextBox206.Text = line
                                        Exit Do
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                line = reader.ReadLine
            Loop
            reader.Close()

        End If
        ' TextBox202 must hold the category before リストビュー runs, as it and the document buttons
        ' build the client path from TextBox202 and TextBox201.
        TextBox202.Text = Category
        リストビュー()
        ' The picker shows the client folder's last write time, which 情報記録 sets from the picker,
        ' so the folder time acts as the record's stored date.
        DateTimePicker1.Value = IO.Directory.GetLastWriteTime(MainF & "\" & _
                                                Category & "\" & ClientName)


        パネル非表示()
        ' Filling the boxes and the picker fired the handlers that set ch. Clearing it here,
        ' before atesaki is shown, keeps atesaki_VisibleChanged from offering to save the values
        ' just loaded.
        ch = False
        Label2.Text = "書類の新規作成は下のボタンから選んでください。"
        atesaki.Visible = True
        ch = False
        ' Taken from the box, so it is the file's 名称 value when present and the argument
        ' otherwise.
        LoadedName = TextBox201.Text

    End Sub

    ''' <summary>
    ''' The edit-panel handlers below all only mark the record as edited; the save prompts test that
    ''' mark.
    ''' </summary>
    Private Sub TextBox201_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox201.TextChanged
        ch = True
    End Sub

    Private Sub TextBox203_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox203.TextChanged
        ch = True
    End Sub

    Private Sub TextBox204_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox204.TextChanged
        ch = True
    End Sub

    Private Sub TextBox205_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox205.TextChanged
        ch = True
    End Sub

    Private Sub TextBox206_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox206.TextChanged
        ch = True
    End Sub


    Private Sub TextBox207_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox207.TextChanged
        ch = True
    End Sub


    ''' <summary>
    ''' Saves one client record. No 1 reads the edit panel and No 2 reads the new-entry panel. A new
    ''' or changed name is checked against existing folders, and an edit with a changed name renames
    ''' the folder and its info file. It then writes the info file, ensures the 書類 and 写真 folders,
    ''' stamps the folder time from the picker and refreshes the list of the matching category.
    ''' </summary>
    Private Sub 情報記録(ByVal No As Integer)
        Dim SavePath As String
        Dim scw As StreamWriter
        Dim NameBox As TextBox
        Dim CategoryBox As TextBox
        Dim AddressBox As TextBox
        Dim PhoneBox As TextBox
        Dim FaxBox As TextBox
        Dim NoteBox As TextBox
        Dim MapBox As TextBox

        ' Callers in this file pass only 1 or 2.
        Select Case No
            Case 1
                NameBox = TextBox201
                CategoryBox = TextBox202
                AddressBox = TextBox203
                PhoneBox = TextBox204
                FaxBox = TextBox205
                NoteBox = TextBox206
                MapBox = TextBox207

            Case 2
                NameBox = TextBox0201
                ' The chosen category is copied into TextBox202, so both modes build the path from
                ' CategoryBox.
                TextBox202.Text = ComboBox1.Text
                CategoryBox = TextBox202
                AddressBox = TextBox0203
                PhoneBox = TextBox0204
                FaxBox = TextBox0205
                NoteBox = TextBox0206
                MapBox = TextBox0207
                ' LoadedName now equals the new name, so the name comparison below finds no
                ' change; the "Or No = 2" is what still sends a new entry through the duplicate
                ' check.
                LoadedName = TextBox0201.Text

        End Select

        ' Target client folder under the name now in the box.
        SavePath = MainF & "\" & CategoryBox.Text & "\" & _
                            NameBox.Text

        ' Runs for a new entry, or for an edit whose name differs from LoadedName. For example,
        ' LoadedName "A" and box "B" with folder B existing shows the message, puts "A" back in
        ' the box, re-shows the originating panel and saves nothing.
        If Not LoadedName = NameBox.Text Or No = 2 Then
            If Directory.Exists(SavePath) Then
                MessageBox.Show("同じ名称が存在します。別の名称を入力してください…", "お知らせ", MessageBoxButtons.OK)
                パネル非表示()
                NameBox.Text = LoadedName
                If No = 1 Then
                    atesaki.Visible = True
                ElseIf No = 2 Then
                    shinki.Visible = True
                End If
                NameBox.Focus()
                Exit Sub
            Else
                ' Only an edit renames. The folder cat\A becomes cat\B and A_情報.txt inside it
                ' becomes B_情報.txt, so the write below replaces that file rather than leaving the
                ' old one beside a new one.
                If No = 1 Then
                    SavePath = MainF & "\" & CategoryBox.Text & "\" & _
                            LoadedName
                    My.Computer.FileSystem.RenameDirectory(SavePath, _
                                                            NameBox.Text)
                    SavePath = MainF & "\" & CategoryBox.Text & "\" & _
                            NameBox.Text
                    If File.Exists(SavePath & "\" & LoadedName & _
                        "_情報.txt") Then
                        My.Computer.FileSystem.RenameFile(SavePath & "\" & _
                                      LoadedName & "_情報.txt", _
                                      NameBox.Text & "_情報.txt")

                    End If

                End If
            End If

        End If

        ' Recomputed after any rename. A new client's folder is created here.
        SavePath = MainF & "\" & CategoryBox.Text & "\" & _
                            NameBox.Text
        If Not Directory.Exists(SavePath) Then
            Directory.CreateDirectory(SavePath)
        End If

        SavePath = MainF & "\" & CategoryBox.Text & "\" & _
                            NameBox.Text & "\" & _
                            NameBox.Text & "_情報.txt"

        ' Append is False, so the whole file is rewritten each time. The key order ends with 備考,
        ' which lets 宛先読込 read a multi-line note up to end of file.
        scw = New StreamWriter(SavePath, False, System.Text.Encoding.Default)
        scw.WriteLine("名称:" & NameBox.Text)
        scw.WriteLine("住所:" & AddressBox.Text)
        scw.WriteLine("電話:" & PhoneBox.Text)
        scw.WriteLine("ファクス:" & FaxBox.Text)
        scw.WriteLine("地図:" & MapBox.Text)
        scw.WriteLine("備考:" & NoteBox.Text)

        scw.Close()

        SavePath = MainF & "\" & CategoryBox.Text & "\" & _
                            NameBox.Text

        ' Both subfolders are ensured on every save, so リストビュー and the folder buttons find them
        ' for any saved client.
        If Not Directory.Exists(SavePath & "\書類") Then
            Directory.CreateDirectory(SavePath & "\書類")
        End If
        If Not Directory.Exists(SavePath & "\写真") Then
            Directory.CreateDirectory(SavePath & "\写真")
        End If
        ' The picker value becomes the folder's last write time, then the picker is reset to Now
        ' for the next entry. This comes after the info file and the two folders are made, as
        ' making them would set the folder's time to now.
        Directory.SetLastWriteTime(SavePath, DateTimePicker1.Value)
        DateTimePicker1.Value = Now

        ' The refresh starts from the first page.
        PageNo = 1
        ' Only the first category whose folder name equals CategoryBox.Text is refreshed. A name
        ' matching none refreshes no list.
        Select Case CategoryBox.Text
            Case SubF01
                顧客リスト(1, 0)
            Case SubF02
                顧客リスト(2, 0)
            Case SubF03
                顧客リスト(3, 0)
            Case SubF04
                顧客リスト(4, 0)
            Case SubF05
                顧客リスト(5, 0)
        End Select
    End Sub

    ''' <summary>
    ''' Runs on both show and hide. With pending edits it offers to save through the edit panel, and
    ''' either answer clears ch so the question is asked once.
    ''' </summary>
    Private Sub atesaki_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles atesaki.VisibleChanged
        If ch = True Then

            Select Case MessageBox.Show("情報の変更を記録します。よろしいですか？・・・", "お知らせ", MessageBoxButtons.YesNo)
                Case DialogResult.Yes
                    情報記録(1)

                Case DialogResult.No

            End Select
            ch = False

        End If
        ch = False
    End Sub

    ''' <summary>
    ''' Rebuilds both file lists for the client named in TextBox201 within category TextBox202.
    ''' Clear removes columns as well as items, which is why the headers are added again each time.
    ''' A missing subfolder leaves its list with neither columns nor rows.
    ''' </summary>
    Private Sub リストビュー()

        Dim FolderInfo As IO.DirectoryInfo
        Dim FolderPath As String

        'リストビュークリア
        ListView1.Clear()
        ListView2.Clear()

        Dim itm As System.Windows.Forms.ListViewItem

        Dim fi As IO.FileInfo
        Dim ff() As IO.FileInfo

        FolderPath = MainF & "\" & TextBox202.Text & "\" _
                        & TextBox201.Text & "\書類"
        If Directory.Exists(FolderPath) Then
            'カラムヘッダーの設定
            ListView1.Columns.Add("ファイル名", 150)
            ListView1.Columns.Add("date", 152)
            ListView1.Columns.Add("更新日", 160)

            'ディレクトリ情報を取得
            FolderInfo = New IO.DirectoryInfo(FolderPath)

            'すべてのファイルの情報を取得
            ff = FolderInfo.GetFiles()

            'ListViewに一覧を表示
            For Each fi In ff

                '名前、更新日時をListViewItemの初期値にする
                itm = New System.Windows.Forms.ListViewItem(fi.Name)
                ' The row holds the file name and the last write time as text formatted by CStr in
                ' the current culture.
                itm.SubItems.Add(CStr(fi.LastWriteTime))

                '登録
                ListView1.Items.Add(itm)
            Next fi
            ' Sort orders the rows by item text, that is the file name, following the list's
            ' Sorting setting.
            ListView1.Sort()
        End If

        FolderPath = MainF & "\" & TextBox202.Text & "\" _
                        & TextBox201.Text & "\写真"
        If Directory.Exists(FolderPath) Then
            'カラムヘッダーの設定
            ListView2.Columns.Add("ファイル名", 150)
            ListView2.Columns.Add("date", 152)
            ListView2.Columns.Add("更新日", 160)

            'ディレクトリ情報を取得
            FolderInfo = New IO.DirectoryInfo(FolderPath)

            'すべてのファイルの情報を取得
            ff = FolderInfo.GetFiles()

            'ListViewに一覧を表示
            For Each fi In ff

                '名前、更新日時をListViewItemの初期値にする
                itm = New System.Windows.Forms.ListViewItem(fi.Name)
                itm.SubItems.Add(CStr(fi.LastWriteTime))

                '登録
                ListView2.Items.Add(itm)
            Next fi
            ListView2.Sort()
        End If


    End Sub

    ''' <summary>
    ''' Opens the client's 書類 folder in the shell. An empty name is refused and the loaded name
    ''' restored. Pending edits must be saved first, and answering No cancels the whole action. The
    ''' folder is created if it is missing.
    ''' </summary>
    Private Sub Button202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button202.Click

        Dim FolderPath As String

        If TextBox201.Text = "" Then
            MessageBox.Show("任意の名称を入れてください・・・", "お知らせ", MessageBoxButtons.OK)
            TextBox201.Text = LoadedName
            TextBox201.Focus()
            Exit Sub
        End If
        If ch = True Then

            Select Case MessageBox.Show("情報の変更を記録します。よろしいですか？・・・", "お知らせ", MessageBoxButtons.YesNo)
                Case DialogResult.Yes
                    情報記録(1)
                    ch = False

                Case DialogResult.No

                    Exit Sub
            End Select

        End If
        FolderPath = MainF & "\" & TextBox202.Text & "\" & _
            TextBox201.Text & "\書類"

        If Not Directory.Exists(FolderPath) Then
            Directory.CreateDirectory(FolderPath)
        End If

        Process1.StartInfo.FileName = FolderPath
        Process1.Start()
    End Sub

    ''' <summary>
    ''' Same flow as Button202 but for the 写真 folder.
    ''' </summary>
    Private Sub Button203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button203.Click
        Dim FolderPath As String

        If TextBox201.Text = "" Then
            MessageBox.Show("任意の名称を入れてください・・・", "お知らせ", MessageBoxButtons.OK)
            TextBox201.Text = LoadedName
            TextBox201.Focus()
            Exit Sub
        End If
        If ch = True Then

            Select Case MessageBox.Show("情報の変更を記録します。よろしいですか？・・・", "お知らせ", MessageBoxButtons.YesNo)
                Case DialogResult.Yes
                    情報記録(1)
                    ch = False

                Case DialogResult.No

                    Exit Sub
            End Select

        End If
        ch = False
        FolderPath = MainF & "\" & TextBox202.Text & "\" & _
            TextBox201.Text & "\写真"
        If Not Directory.Exists(FolderPath) Then
            Directory.CreateDirectory(FolderPath)
        End If
        Process1.StartInfo.FileName = FolderPath
        Process1.Start()

    End Sub

    ''' <summary>
    ''' Copies the address to the clipboard, kept after the program exits, then opens the map URL
    ''' from TextBox207. On Error Resume Next makes a failure in either step pass silently.
    ''' </summary>
    Private Sub Button201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button201.Click
        On Error Resume Next
        Clipboard.SetDataObject(TextBox203.Text, True)
        Process1.StartInfo.FileName = TextBox207.Text
        Process1.Start()
    End Sub

    ''' <summary>
    ''' SaveOnLeave is cleared first so that shinki_VisibleChanged does not ask a second time when
    ''' パネル非表示 switches panels. Nothing is saved unless a field was edited.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        SaveOnLeave = False
        If ch = True Then
            ' A new entry needs a name: an empty one is replaced by a placeholder and nothing is
            ' saved.
            If TextBox0201.Text = "" Then
                MessageBox.Show("任意の名称を入れてください・・・", "お知らせ", MessageBoxButtons.OK)
                TextBox0201.Text = "顧客名称"
                TextBox0201.Focus()
                Exit Sub
            End If
            情報記録(2)
            パネル非表示()
            ' After saving, the selection panel is shown and the edit mark cleared.
            sentaku.Visible = True
            ch = False
        End If
    End Sub

    ''' <summary>
    ''' Shows where the new client folder will be made. For example, MainF "D:\data", category "A"
    ''' and name "B" give "作成場所:D:\data\A\B". Only typing in the name box updates it, not a change
    ''' of ComboBox1.
    ''' </summary>
    Private Sub TextBox0201_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox0201.TextChanged
        TextBox1.Text = "作成場所:" & MainF & "\" & _
            ComboBox1.Text & "\" & TextBox0201.Text
        ch = True
    End Sub

    Private Sub TextBox0203_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox0203.TextChanged
        ch = True
    End Sub

    Private Sub TextBox0204_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox0204.TextChanged
        ch = True
    End Sub

    Private Sub TextBox0205_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox0205.TextChanged
        ch = True
    End Sub

    Private Sub TextBox0206_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox0206.TextChanged
        ch = True
    End Sub


    Private Sub TextBox0207_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox0207.TextChanged
        ch = True
    End Sub

    Private Sub shinki_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shinki.VisibleChanged
        ' The prompt appears only when there are edits and SaveOnLeave was set.
        If ch = True And SaveOnLeave = True Then
            ' Cleared before the dialog, because 情報記録 may hide and re-show shinki on a duplicate
            ' name; the nested VisibleChanged then finds SaveOnLeave False and does not ask again.
            SaveOnLeave = False
            Select Case MessageBox.Show("データを保存しますか？", "お知らせ", MessageBoxButtons.YesNo)
                Case DialogResult.Yes
                    情報記録(2)
                Case DialogResult.No
            End Select
            ch = False
        End If
        ' Cleared on every show or hide, so the new-entry panel always starts unedited.
        ch = False
    End Sub

    Private Sub settei_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settei.VisibleChanged
        ' Settings are saved and all five lists reloaded only when SaveOnLeave was set. Otherwise
        ' showing or hiding settei does nothing.
        If SaveOnLeave = False Then
            Exit Sub
        End If
        SaveOnLeave = False

        設定記録()
        設定読込()
        ch = False
        タブ設定()

        ' All five categories are rebuilt in mode 0 from page 1, as the settings just stored may
        ' have changed the folders.
        PageNo = 1
        顧客リスト(1, 0)

        PageNo = 1
        顧客リスト(2, 0)

        PageNo = 1
        顧客リスト(3, 0)

        PageNo = 1
        顧客リスト(4, 0)

        PageNo = 1
        顧客リスト(5, 0)

        ch = False

    End Sub

    ''' <summary>
    ''' Makes a working copy of a template for the loaded client and opens it. The copy goes to the
    ''' client's 書類 folder as &lt;base&gt;_&lt;client&gt;_&lt;yyyyMMddHHmmss&gt;&lt;ext&gt;. For
    ''' example, 見積書.xlsx for client B becomes 見積書_B_ plus a 14-digit stamp plus .xlsx. Copies made
    ''' in different seconds therefore get distinct names.
    ''' </summary>
    Private Sub 書類表示(ByVal SourceFile As String)

        Dim CopyFile As String

        '通常書類選択
        If TextBox201.Text = "" Then
            MessageBox.Show("任意の名称を入れてください・・・", "お知らせ", MessageBoxButtons.OK)
            TextBox201.Text = LoadedName
            TextBox201.Focus()
            Exit Sub
        End If
        ' Pending edits must be saved before the copy. Answering No cancels without copying.
        If ch = True Then

            Select Case MessageBox.Show("情報の変更を記録します。よろしいですか？・・・", "お知らせ", MessageBoxButtons.YesNo)
                Case DialogResult.Yes
                    情報記録(1)
                    ch = False

                Case DialogResult.No

                    Exit Sub
            End Select

        End If

        If SourceFile = "" Then Exit Sub
        If Not File.Exists(SourceFile) Then
            MessageBox.Show("指定されたファイルはありませんでした。設定しなおしてください。", "お知らせ", MessageBoxButtons.OK)
            Exit Sub
        End If
        Dim ExtStart As Integer
        ' LastIndexOf returns -1 when there is no dot, so ExtStart = 0 means no extension. Ext
        ' keeps the dot.
        ExtStart = SourceFile.LastIndexOf(".") + 1
        If ExtStart = 0 Then
            MessageBox.Show("拡張子のないファイルなので開けませんでした。設定しなおしてください。", "お知らせ", MessageBoxButtons.OK)
            Exit Sub
        End If
        Dim Ext As String = SourceFile.Substring(ExtStart - 1)

        Dim NameStart As Integer
        ' Math.Max takes whichever separator comes last, so both slash styles work. With neither,
        ' -1 + 1 gives 0 and the base name starts at the first character.
        NameStart = Math.Max(SourceFile.LastIndexOf("\"), SourceFile.LastIndexOf("/")) + 1
        ' The base name lies between the last \ or / and the last dot. For C:\t\見積書.xlsx,
        ' NameStart = 5 and ExtStart = 9, so the length is 3: "見積書".
        CopyFile = SourceFile.Substring(NameStart, ExtStart - NameStart - 1)
        CopyFile = MainF & "\" & TextBox202.Text & "\" & _
            TextBox201.Text & "\書類\" & _
            CopyFile & "_" & TextBox201.Text & "_" & Date.Now.ToString("yyyyMMddHHmmss") & _
            Ext
        If Not Directory.Exists(MainF & "\" & TextBox202.Text & "\" & _
            TextBox201.Text & "\書類") Then
            Directory.CreateDirectory(MainF & "\" & TextBox202.Text & "\" & _
            TextBox201.Text & "\書類")
        End If
        ' From here errors are ignored, so the open and the list refresh still run if the copy
        ' fails.
        On Error Resume Next
        File.Copy(SourceFile, CopyFile)

        Process1.StartInfo.FileName = CopyFile
        Process1.Start()

        リストビュー()

    End Sub

    ''' <summary>
    ''' Works like Button201 but for the new-entry panel, and opens the URL chosen in the settings
    ''' box TextBox3124 instead of a per-client one.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        On Error Resume Next
        Clipboard.SetDataObject(TextBox0203.Text, True)
        Process1.StartInfo.FileName = TextBox3124.Text
        Process1.Start()
    End Sub

    ''' <summary>
    ''' MainF changes at once, so later paths use the new root even before the settings are stored.
    ''' </summary>
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TextBox3101.Text = FolderBrowserDialog1.SelectedPath
            MainF = TextBox3101.Text
        End If
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TextBox3102.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Button103 to Button109 pick the template file of 書類1 to 書類7.
    ''' </summary>
    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click, Button104.Click, Button105.Click, Button106.Click, Button107.Click, Button108.Click, Button109.Click
        ' buttons and boxes are parallel arrays, and the sender's index picks the box. For
        ' example, Button105 is index 2, so TextBox3108 receives the file.
        Dim buttons() As Button = {Button103, Button104, Button105, Button106, Button107, Button108, Button109}
        Dim boxes() As TextBox = {TextBox3104, TextBox3106, TextBox3108, TextBox3110, TextBox3112, TextBox3114, TextBox3116}
        ' Cleared so the dialog does not preselect the previous choice.
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            boxes(Array.IndexOf(buttons, sender)).Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TextBox3118.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Button116a and Button116b each put one fixed map site URL into TextBox3124, which Button10
    ''' later opens.
    ''' </summary>
    Private Sub Button116a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116a.Click
        TextBox3124.Text = "http://maps.google.co.jp/maps?hl=ja&tab=wl"
    End Sub

    Private Sub Button116b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116b.Click
        TextBox3124.Text = "http://www.mapfan.com/"
    End Sub

    Private Sub Button116c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116c.Click
        On Error Resume Next
        ' Opens a fixed web page; failures are ignored.
        Process1.StartInfo.FileName = "http://www.yahoo.co.jp"
        Process1.Start()

    End Sub

    ''' <summary>
    ''' shorui1 to shorui7 each pass the template path from the matching settings box to 書類表示. An
    ''' empty box makes 書類表示 stop after its save check.
    ''' </summary>
    Private Sub shorui1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui1.Click
        書類表示(TextBox3104.Text)

    End Sub

    Private Sub shorui2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui2.Click
        書類表示(TextBox3106.Text)

    End Sub

    Private Sub shorui3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui3.Click
        書類表示(TextBox3108.Text)

    End Sub

    Private Sub shorui4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui4.Click
        書類表示(TextBox3110.Text)

    End Sub

    Private Sub shorui5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui5.Click
        書類表示(TextBox3112.Text)

    End Sub

    Private Sub shorui6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui6.Click
        書類表示(TextBox3114.Text)

    End Sub

    Private Sub shorui7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui7.Click
        書類表示(TextBox3116.Text)

    End Sub

    ''' <summary>
    ''' Lets the user pick any file as a template, starting in the folder set in TextBox3118.
    ''' Nothing happens when that folder does not exist.
    ''' </summary>
    Private Sub shorui8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui8.Click
        '通常書類追加
        On Error Resume Next
        If Directory.Exists(TextBox3118.Text) = True Then
            OpenFileDialog1.InitialDirectory = TextBox3118.Text
            OpenFileDialog1.FileName = ""
            'ダイアログボックスを表示する
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                書類表示(OpenFileDialog1.FileName)
            End If
        End If

    End Sub

    Private Sub TextBox3119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3119.Click
        ' CategoryBoxNo is 0 while the combo is filled and set, so those text changes are not
        ' written back to any box. It is then set to the box that will receive the choice.
        CategoryBoxNo = 0
        分類リスト()
        ' ComboBox2 is moved over the clicked box: y 253 is the first row (3119 to 3121) and y 280
        ' the second (3122, 3123).
        ComboBox2.Location = New Point(122, 253)
        ComboBox2.Text = TextBox3119.Text
        ComboBox2.Visible = True
        CategoryBoxNo = 1
    End Sub

    Private Sub TextBox3120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3120.Click
        CategoryBoxNo = 0
        分類リスト()
        ComboBox2.Location = New Point(264, 253)
        ComboBox2.Text = TextBox3120.Text
        ComboBox2.Visible = True
        CategoryBoxNo = 2
    End Sub

    Private Sub TextBox3121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3121.Click
        CategoryBoxNo = 0
        分類リスト()
        ComboBox2.Location = New Point(400, 253)
        ComboBox2.Text = TextBox3121.Text
        ComboBox2.Visible = True
        CategoryBoxNo = 3
    End Sub

    Private Sub TextBox3122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3122.Click
        CategoryBoxNo = 0
        分類リスト()
        ComboBox2.Location = New Point(122, 280)
        ComboBox2.Text = TextBox3122.Text
        ComboBox2.Visible = True
        CategoryBoxNo = 4
    End Sub

    Private Sub TextBox3123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3123.Click
        CategoryBoxNo = 0
        分類リスト()
        ComboBox2.Location = New Point(264, 280)
        ComboBox2.Text = TextBox3123.Text
        ComboBox2.Visible = True
        CategoryBoxNo = 5
    End Sub

    ''' <summary>
    ''' Fills ComboBox2 with the names of the immediate subfolders of MainF. di0 first holds the
    ''' root, then is reused as the loop variable.
    ''' </summary>
    Private Sub 分類リスト()
        Dim di() As System.IO.DirectoryInfo
        Dim di0 As System.IO.DirectoryInfo

        ComboBox2.Items.Clear()
        di0 = New System.IO.DirectoryInfo(MainF)

        di = di0.GetDirectories()

        For Each di0 In di
            ComboBox2.Items.Add(di0.Name)
        Next di0


    End Sub

    ''' <summary>
    ''' Writes the choice into the box chosen by CategoryBoxNo, then resets CategoryBoxNo and hides
    ''' the combo, so later text changes do nothing.
    ''' </summary>
    Private Sub ComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.TextChanged
        Select Case CategoryBoxNo
            Case 1
                TextBox3119.Text = ComboBox2.Text
            Case 2
                TextBox3120.Text = ComboBox2.Text
            Case 3
                TextBox3121.Text = ComboBox2.Text
            Case 4
                TextBox3122.Text = ComboBox2.Text
            Case 5
                TextBox3123.Text = ComboBox2.Text

        End Select
        CategoryBoxNo = 0
        ComboBox2.Visible = False
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when this button is checked and when it is unchecked, so either change
    ''' rebuilds all five lists with mode 0.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' PageNo is reset to 1 before each of the five category lists is rebuilt.
        PageNo = 1
        顧客リスト(1, 0)

        PageNo = 1
        顧客リスト(2, 0)

        PageNo = 1
        顧客リスト(3, 0)

        PageNo = 1
        顧客リスト(4, 0)

        PageNo = 1
        顧客リスト(5, 0)

        PageNo = 1


    End Sub

    ''' <summary>
    ''' Same as RadioButton1 but rebuilds every category with mode 1.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        PageNo = 1
        顧客リスト(1, 1)

        PageNo = 1
        顧客リスト(2, 1)

        PageNo = 1
        顧客リスト(3, 1)

        PageNo = 1
        顧客リスト(4, 1)

        PageNo = 1
        顧客リスト(5, 1)

        PageNo = 1


    End Sub

    ''' <summary>
    ''' A date change alone counts as an edit, so it also triggers the save prompts.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ch = True
    End Sub

    ''' <summary>
    ''' The date can be edited only while CheckBox1 is checked. 情報記録 writes the picker value to the
    ''' folder either way.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            DateTimePicker1.Enabled = True
        Else
            DateTimePicker1.Enabled = False
        End If

    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens the double-clicked file from the loaded client's 書類 folder. A name whose file no
    ''' longer exists is ignored.
    ''' </summary>
    Private Sub ListView1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDoubleClick
        Dim FilePath As String

        FilePath = MainF & "\" & TextBox202.Text & "\" & _
            TextBox201.Text & "\書類\" & ListView1.SelectedItems(0).Text
        If Not File.Exists(FilePath) Then
            Exit Sub
        End If
        On Error Resume Next
        Process1.StartInfo.FileName = FilePath
        Process1.Start()
    End Sub

    ''' <summary>
    ''' Same as ListView1 but for the 写真 folder, with no existence check; errors are ignored.
    ''' </summary>
    Private Sub ListView2_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView2.MouseDoubleClick
        Dim FilePath As String
        On Error Resume Next
        FilePath = MainF & "\" & TextBox202.Text & "\" & _
            TextBox201.Text & "\写真\" & ListView2.SelectedItems(0).Text
        Process1.StartInfo.FileName = FilePath
        Process1.Start()
    End Sub

    ''' <summary>
    ''' Opens a fixed web page in the shell; failures are ignored.
    ''' </summary>
    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click
        On Error Resume Next
        Process1.StartInfo.FileName = "http://author-site.example/"
        Process1.Start()

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
End Class
