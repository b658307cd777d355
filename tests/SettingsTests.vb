''' <summary>
''' Checks the settings screen. Folders and files are chosen through dialogs that Answers presses,
''' and everything is saved to 設定.txt on leaving. The saved values then drive the tab names,
''' document buttons, title and lists. Other tests check that the boxes survive a save and restart,
''' that cleared boxes return defaults, the help and about page, and switching between the four
''' screens.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub Settings_AreChosenSavedOnLeavingAndFollowedByTabsButtonsTitleAndLists()
        Using o As New Office("顧客")
            Dim main2 As String = Path.Combine(o.Root, "main2")
            Dim others As String = Path.Combine(o.Root, "その他")
            Dim template As String = Path.Combine(o.Root, "見積書.xlsx")
            Directory.CreateDirectory(Path.Combine(main2, "甲"))
            Directory.CreateDirectory(Path.Combine(main2, "乙", "乙の客"))
            Directory.CreateDirectory(others)
            File.WriteAllText(template, "x")
            Dim f = o.Start()

            ' Button3 opens the settings screen.
            Office.Click(f.Button3)
            Assert.True(f.settei.Visible)
            ' The dialog's path is set beforehand and Answers only presses OK, so this is the
            ' folder that gets chosen.
            f.FolderBrowserDialog1.SelectedPath = main2
            Using New Answers("OK")
                Office.Click(f.Button101)
            End Using
            Assert.Equal(main2, f.TextBox3101.Text)

            ' Clicking the category box lists the subfolders of the newly chosen main folder;
            ' their order is not fixed, so the test sorts them.
            Office.Click(f.TextBox3119)
            Assert.Equal({"乙", "甲"}, f.ComboBox2.Items.Cast(Of String)().OrderBy(Function(s) s, StringComparer.Ordinal))
            ' Picking an item copies it into the box and hides the list again.
            f.ComboBox2.Text = "乙"
            Assert.Equal("乙", f.TextBox3119.Text)
            Assert.False(f.ComboBox2.Visible)

            f.TextBox3103.Text = "見積書"
            ' The file dialog starts in Root, and the reply names the template for document button
            ' 1.
            f.OpenFileDialog1.InitialDirectory = o.Root
            Using New Answers(template)
                Office.Click(f.Button103)
            End Using
            f.FolderBrowserDialog1.SelectedPath = others
            Using New Answers("OK")
                ' Button110 sets the folder for document button 8 through the folder dialog.
                Office.Click(f.Button110)
            End Using
            ' Button116b fills the map site box with one preset address, and Button116a fills it
            ' with the other.
            Office.Click(f.Button116b)
            f.TextBox3125.Text = "事務所"

            Office.Click(f.Button1)
            Dim saved() As String = File.ReadAllLines(o.SettingsFile)
            For Each line As String In {"メインフォルダ:" & main2, "サブフォルダ1:乙", "書類ボタン1:見積書", "書類1のファイル:" & template,
                                        "書類8のフォルダ:" & others, "地図サイト:http://www.mapfan.com/", "ソフト表示名:事務所"}
                Assert.Contains(line, saved)
            Next
            ' After saving, the first tab takes the category name, the first document button its
            ' label, and the title and Label1 the display name; the list is read from the new main
            ' folder.
            Assert.Equal({"乙", "見積書", "事務所", "事務所", "乙の客"}, {f.TabPage1.Text, f.shorui1.Text, f.Text, f.Label1.Text, f.Label101.Text})

            Office.Click(f.Button3)
            Office.Click(f.Button116a)
            Assert.Equal("http://maps.google.co.jp/maps?hl=ja&tab=wl", f.TextBox3124.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Settings_SurviveASaveAndAReload()
        Using o As New Office("一", "二", "三", "四", "五")
            Dim f = o.Start()
            ' Button204 also opens the settings screen.
            Office.Click(f.Button204)
            Dim boxes() As TextBox = {f.TextBox3103, f.TextBox3104, f.TextBox3105, f.TextBox3106, f.TextBox3107, f.TextBox3108, f.TextBox3109,
                                      f.TextBox3110, f.TextBox3111, f.TextBox3112, f.TextBox3113, f.TextBox3114, f.TextBox3115, f.TextBox3116,
                                      f.TextBox3124, f.TextBox3125}
            For i As Integer = 0 To boxes.Length - 1
                boxes(i).Text = "値" & i
            Next
            f.TextBox3118.Text = o.Root
            f.RadioButton2.Checked = True
            Office.Click(f.Button1)

            f = o.Start()
            For i As Integer = 0 To boxes.Length - 1
                ' Start disposed the old form, so each box is found again by name in the new
                ' form's settings panel.
                boxes(i) = CType(f.settei.Controls.Find(boxes(i).Name, True).Single(), TextBox)
                Assert.Equal("値" & i, boxes(i).Text)
            Next
            ' TextBox3101 and the category boxes are filled from the lines that Office.Settings
            ' wrote.
            Assert.Equal({o.Main, o.Root, "一", "二", "三", "四", "五"},
                         {f.TextBox3101.Text, f.TextBox3118.Text, f.TextBox3119.Text, f.TextBox3120.Text, f.TextBox3121.Text, f.TextBox3122.Text, f.TextBox3123.Text})
            Assert.True(f.RadioButton2.Checked)

            ' Cleared boxes are saved as short lines and come back as their defaults.
            Office.Click(f.Button204)
            f.TextBox3105.Text = ""
            f.TextBox3124.Text = ""
            f.TextBox3125.Text = ""
            Office.Click(f.Button1)
            f = o.Start()
            Assert.Equal({"書類2", "http://maps.google.co.jp/maps?hl=ja&tab=wl", "IXBEVIK"}, {f.TextBox3105.Text, f.TextBox3124.Text, f.TextBox3125.Text})
        End Using
    End Sub

    <Fact>
    Public Sub HelpAndInfo_ShowTheHelpTextAndTheAuthorsPage()
        Using o As New Office("顧客")
            Dim f = o.Start()
            Assert.Contains("環境設定", f.TextBox2.Text)
            Assert.Equal({"IXBEVIK", "1.06", "Dev Sample"}, {f.Label31.Text, f.Label40.Text, f.Label32.Text})
            Assert.NotNull(f.PictureBox1.Image)
            Office.Click(f.Label34)
            ' Label34 hands a web address to Process1.
            Assert.Equal("http://author-site.example/", f.Process1.StartInfo.FileName)
        End Using
    End Sub

    <Fact>
    Public Sub Screens_SwitchAndLeavingANewClientWithEditsAsksFirst()
        Using o As New Office("顧客")
            Dim f = o.Start()
            ' The four screens are the client list, the client, the new client and the settings.
            Dim panels() As Panel = {f.sentaku, f.atesaki, f.shinki, f.settei}
            Office.Click(f.Button2)
            ' Exactly one screen is visible at a time.
            Assert.Equal({False, False, True, False}, panels.Select(Function(p) p.Visible))
            Office.Click(f.Button3)
            Assert.Equal({False, False, False, True}, panels.Select(Function(p) p.Visible))
            Office.Click(f.Button1)
            ' Button1 returns to the client list.
            Assert.Equal({True, False, False, False}, panels.Select(Function(p) p.Visible))

            Office.Click(f.Button2)
            ' Typing a name counts as an edit, so leaving asks the save question.
            f.TextBox0201.Text = "鈴木商会"
            Using a As New Answers("No")
                Office.Click(f.Button1)
                Assert.Equal({"データを保存しますか？"}, a.Messages)
            End Using
            ' Answering No returns to the list without making a folder.
            Assert.True(f.sentaku.Visible)
            Assert.Empty(Directory.GetDirectories(Path.Combine(o.Main, "顧客")))
        End Using
    End Sub

End Class
