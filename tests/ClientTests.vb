''' <summary>
''' Drives Form1 through the client screens, using folders that Office builds in a temporary place.
''' Opening a client fills its fields from the folder's info file, its last write time and the files
''' in 書類 and 写真. Leaving after an edit asks before saving. Saving rewrites the info file, renames
''' the folder when the name changed, and sets the folder's date. Registering makes a new folder
''' with its info file. Clients are made before Start, and any click that opens a message box runs
''' inside Answers, so the box is answered instead of blocking the test.
''' </summary>
Public Class ClientTests

    ''' <summary>
    ''' The note key's value runs on to a following line that has no key of its own; the first test
    ''' expects both lines joined into one note with a CRLF between them.
    ''' </summary>
    Private Const Info As String = "名称:田中商店" & vbLf & "住所:東京都千代田区1-1" & vbLf & "電話:03-1111-2222" & vbLf &
        "ファクス:03-1111-3333" & vbLf & "地図:http://maps.example/tanaka" & vbLf & "備考:月末締め" & vbLf & "翌月払い" & vbLf
    ''' <summary>
    ''' This is the exact text of the box shown when leaving an edited client, and the tests compare
    ''' the whole message, so changing the wording breaks them.
    ''' </summary>
    Private Const Ask As String = "情報の変更を記録します。よろしいですか？・・・"

    <Fact>
    Public Sub OpenClient_LoadsTheInfoFileTheDateAndTheFiles()
        ' Only the fifth category is set, so this client appears on the fifth tab, whose first row
        ' is Label5101; the other four slots stay empty.
        Using o As New Office("", "", "", "", "取引先")
            Dim folder As String = Path.Combine(o.Main, "取引先", "田中商店")
            Directory.CreateDirectory(Path.Combine(folder, "書類"))
            Directory.CreateDirectory(Path.Combine(folder, "写真"))
            File.WriteAllText(Path.Combine(folder, "書類", "見積書.xlsx"), "x")
            File.WriteAllText(Path.Combine(folder, "写真", "店舗.jpg"), "x")
            ' Client runs after the subfolders and files are made, so its SetLastWriteTime is the
            ' last change to the folder and the picker shows exactly that time.
            o.Client("取引先", "田中商店", #3/4/2024 10:20:30 AM#, Info)
            Dim f = o.Start()

            Office.Click(f.Label5101)
            Assert.True(f.atesaki.Visible)
            Assert.Equal({"田中商店", "取引先", "東京都千代田区1-1", "03-1111-2222", "03-1111-3333", "http://maps.example/tanaka"},
                         {f.TextBox201.Text, f.TextBox202.Text, f.TextBox203.Text, f.TextBox204.Text, f.TextBox205.Text, f.TextBox207.Text})
            ' The note's continuation line comes back appended after CRLF, the line break a
            ' multiline TextBox uses.
            Assert.Equal("月末締め" & vbCrLf & "翌月払い", f.TextBox206.Text)
            Assert.Equal(#3/4/2024 10:20:30 AM#, f.DateTimePicker1.Value)
            Assert.Equal("見積書.xlsx", f.ListView1.Items(0).Text)
            Assert.Equal("店舗.jpg", f.ListView2.Items(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub EditClient_SavesOnLeavingAndRenamesTheFolderAndTheInfoFile()
        Using o As New Office("顧客")
            Dim folder As String = o.Client("顧客", "田中商店", #3/4/2024 10:20:30 AM#, Info)
            Dim f = o.Start()
            ' Label101 is the first row of the first tab; clicking it opens the client screen for
            ' that client.
            Office.Click(f.Label101)
            f.TextBox201.Text = "田中物産"
            f.TextBox203.Text = "大阪府大阪市2-2"
            f.TextBox206.Text = "現金払い"
            ' The picker stays disabled until CheckBox1 is ticked, so ticking it is what lets a
            ' new date be set and saved.
            f.CheckBox1.Checked = True
            Assert.True(f.DateTimePicker1.Enabled)
            f.DateTimePicker1.Value = #5/6/2024 11:00:00 AM#

            Using a As New Answers("Yes")
                Office.Click(f.Button1)
                ' Comparing the whole list proves that only the confirmation box opened.
                Assert.Equal({Ask}, a.Messages)
            End Using
            Dim renamed As String = Path.Combine(o.Main, "顧客", "田中物産")
            ' The rename moves the folder rather than copying it, so the old path must be gone.
            Assert.False(Directory.Exists(folder))
            ' The phone, fax and map lines are kept unchanged, the info file takes the new name,
            ' and the one-line note replaces both old note lines.
            Assert.Equal({"名称:田中物産", "住所:大阪府大阪市2-2", "電話:03-1111-2222", "ファクス:03-1111-3333", "地図:http://maps.example/tanaka", "備考:現金払い"},
                         File.ReadAllLines(Path.Combine(renamed, "田中物産_情報.txt")))
            ' The chosen date ends up on the renamed folder as its last write time.
            Assert.Equal(#5/6/2024 11:00:00 AM#, Directory.GetLastWriteTime(renamed))
            ' The list is read again after saving, so its first row shows the new name, and the
            ' screen returns to the client list.
            Assert.Equal("田中物産", f.Label101.Text)
            Assert.True(f.sentaku.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EditClient_AFolderWithoutInfoKeepsTheChosenDateAndItsNoteComesBackAsSaved()
        Using o As New Office("顧客")
            ' Without info, Client makes only the folder, with no info file, 書類 or 写真.
            Dim folder As String = o.Client("顧客", "山田", #3/1/2024 10:00:00 AM#)
            Dim f = o.Start()
            Office.Click(f.Label101)
            f.TextBox206.Text = "現金払い"
            f.CheckBox1.Checked = True
            f.DateTimePicker1.Value = #5/6/2024 11:00:00 AM#
            Using New Answers("Yes")
                Office.Click(f.Button1)
            End Using
            ' The picked date is still written to a folder that had no info file.
            Assert.Equal(#5/6/2024 11:00:00 AM#, Directory.GetLastWriteTime(folder))

            ' Opening the client again reads the note back, so saving made an info file where
            ' there was none.
            Office.Click(f.Label101)
            Assert.Equal("現金払い", f.TextBox206.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EditClient_RenameToANameThatExistsIsRefusedAndTheOldNameKept()
        Using o As New Office("顧客")
            Dim folder As String = o.Client("顧客", "田中商店", #3/4/2024 10:20:30 AM#, Info)
            ' This second folder makes the new name already taken.
            o.Client("顧客", "山田", #3/1/2024 10:00:00 AM#)
            Dim f = o.Start()
            Office.Click(f.Label101)
            f.TextBox201.Text = "山田"

            ' Replies go out in order: Yes to the confirmation, OK to the duplicate-name box
            ' (checked as the second message), and No for a box after it.
            Using a As New Answers("Yes", "OK", "No")
                Office.Click(f.Button1)
                Assert.Equal("同じ名称が存在します。別の名称を入力してください…", a.Messages(1))
            End Using
            ' After the refusal, the name box gets the old name back and the client screen stays
            ' open.
            Assert.Equal("田中商店", f.TextBox201.Text)
            Assert.True(f.atesaki.Visible)
            ' The info file is unchanged and the other folder is still empty, so the refused
            ' rename wrote to neither folder.
            Assert.Equal(Info, File.ReadAllText(Path.Combine(folder, "田中商店_情報.txt")))
            Assert.Empty(Directory.GetFileSystemEntries(Path.Combine(o.Main, "顧客", "山田")))
        End Using
    End Sub

    <Fact>
    Public Sub Edits_OfAnyOneFieldAreAskedAboutOnLeaving()
        Using o As New Office("顧客")
            o.Client("顧客", "田中商店", #3/4/2024 10:20:30 AM#, Info)
            Dim f = o.Start()
            ' There is one action per field, including the picker; each is tried alone, so a
            ' change to any single field must raise the question.
            Dim edits As New List(Of Action) From {
                Sub() f.TextBox201.Text = "別名", Sub() f.TextBox203.Text = "別住所", Sub() f.TextBox204.Text = "0", Sub() f.TextBox205.Text = "0",
                Sub() f.TextBox206.Text = "別備考", Sub() f.TextBox207.Text = "http://x", Sub() f.DateTimePicker1.Value = #1/1/2020#}
            For Each edit As Action In edits
                ' The client is reopened before each edit because No left the previous edit
                ' unsaved.
                Office.Click(f.Label101)
                edit()
                Using a As New Answers("No")
                    Office.Click(f.Button1)
                    Assert.Equal({Ask}, a.Messages)
                End Using
            Next
            ' On the new-client screen, editing only the note or the map address must also ask;
            ' that screen asks the save question instead of Ask.
            For Each edit As Action In {Sub() f.TextBox0206.Text = "備考1", Sub() f.TextBox0207.Text = "http://y"}
                Office.Click(f.Button2)
                edit()
                Using a As New Answers("No")
                    Office.Click(f.Button1)
                    Assert.Equal({"データを保存しますか？"}, a.Messages)
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DateSwitch_TurnsThePickerOnAndOff()
        Using o As New Office("顧客")
            o.Client("顧客", "田中商店", #3/4/2024 10:20:30 AM#, Info)
            Dim f = o.Start()
            Office.Click(f.Label101)
            ' A freshly opened client leaves the date locked, so only a ticked box lets a save
            ' change the folder's date.
            Assert.False(f.DateTimePicker1.Enabled)
            f.CheckBox1.Checked = True
            Assert.True(f.DateTimePicker1.Enabled)
            f.CheckBox1.Checked = False
            Assert.False(f.DateTimePicker1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Register_MakesTheFolderTheInfoFileAndItsTwoFoldersAndListsIt()
        Using o As New Office("顧客", "取引先")
            Dim f = o.Start()
            ' Index 1 is the second tab, so the new-client screen should preselect its category
            ' while listing every category.
            f.TabControl1.SelectedIndex = 1
            Office.Click(f.Button2)
            Assert.True(f.shinki.Visible)
            Assert.Equal({"顧客", "取引先"}, f.ComboBox1.Items.Cast(Of String)())
            Assert.Equal("取引先", f.ComboBox1.Text)

            f.TextBox0201.Text = "鈴木商会"
            f.TextBox0203.Text = "横浜市3-3"
            f.TextBox0204.Text = "045-111-2222"
            f.TextBox0205.Text = "045-111-3333"
            f.TextBox0207.Text = "http://maps.example/suzuki"
            f.TextBox0206.Text = "新規"
            Office.Click(f.Button5)

            Dim folder As String = Path.Combine(o.Main, "取引先", "鈴木商会")
            ' The lines follow the same key order as the file read in the opening test, with the
            ' note last whatever order the boxes were filled in.
            Assert.Equal({"名称:鈴木商会", "住所:横浜市3-3", "電話:045-111-2222", "ファクス:045-111-3333", "地図:http://maps.example/suzuki", "備考:新規"},
                         File.ReadAllLines(Path.Combine(folder, "鈴木商会_情報.txt")))
            ' Both subfolders are made at once, even though they are empty.
            Assert.True(Directory.Exists(Path.Combine(folder, "書類")))
            Assert.True(Directory.Exists(Path.Combine(folder, "写真")))
            ' The new client shows in the second tab's list, and the screen returns to the client
            ' list.
            Assert.Equal("鈴木商会", f.Label2101.Text)
            Assert.True(f.sentaku.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Register_AnEmptyNameIsRefused()
        Using o As New Office("顧客")
            Dim f = o.Start()
            Office.Click(f.Button2)
            f.TextBox0201.Text = ""
            Using a As New Answers("OK")
                Office.Click(f.Button5)
                ' The single OK closes the only box, so the refusal message appears once.
                Assert.Equal({"任意の名称を入れてください・・・"}, a.Messages)
            End Using
            ' The refused name box is refilled with a default name instead of being left empty.
            Assert.Equal("顧客名称", f.TextBox0201.Text)
            Assert.True(f.shinki.Visible)
            ' The category folder stays empty, so nothing is made before the name is checked.
            Assert.Empty(Directory.GetDirectories(Path.Combine(o.Main, "顧客")))
        End Using
    End Sub

End Class
