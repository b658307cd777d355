''' <summary>
''' Checks the client lists on all five tabs. Each tab shows seven clients per page, newest folder
''' first by default, and its previous and next labels wrap around the pages. A second test switches
''' the sort order, which re-sorts every tab at once, is saved in 設定.txt on leaving the settings
''' screen, and is restored at the next Start.
''' </summary>
Public Class ListTests

    <Fact>
    Public Sub Lists_PageSevenAtATimeAndWrapBothWaysOnEveryTab()
        Dim names() As String = {"一", "二", "三", "四", "五"}
        Using o As New Office(names)
            For Each c As String In names
                For i As Integer = 1 To 8
                    ' Client i is dated i days after the base date, so 客8 is the newest and comes
                    ' first.
                    o.Client(c, "客" & i, #1/1/2024 10:00:00 AM#.AddDays(i))
                Next
            Next
            Dim f = o.Start()
            ' previous, next, page label and first row of each tab
            Dim tabs()() As Label = {
                New Label() {f.Labelmae, f.Labeltugi, f.lp01, f.Label101},
                New Label() {f.Label2401, f.Label2403, f.lp02, f.Label2101},
                New Label() {f.Label3401, f.Label3403, f.lp03, f.Label3101},
                New Label() {f.Label4401, f.Label4403, f.lp04, f.Label4101},
                New Label() {f.Label5401, f.Label5403, f.lp05, f.Label5101}}
            For Each t As Label() In tabs
                ' Eight clients at seven per page give two pages, with 客8 first on page 1.
                Assert.Equal({"1/2ページ", "客8"}, {t(2).Text, t(3).Text})
                Office.Click(t(1))
                ' Page 2 holds only the eighth client, which is 客1.
                Assert.Equal({"2/2ページ", "客1"}, {t(2).Text, t(3).Text})
                Office.Click(t(1))
                ' Next on the last page wraps to page 1, and previous on page 1 wraps back to page
                ' 2.
                Assert.Equal({"1/2ページ", "客8"}, {t(2).Text, t(3).Text})
                Office.Click(t(0))
                Assert.Equal({"2/2ページ", "客1"}, {t(2).Text, t(3).Text})
            Next
            ' The first tab ends on page 2, which has a single client, so its second row is blank.
            Assert.Equal("", f.Label102.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SortOrder_ReSortsEveryListAndIsSavedInTheSettings()
        Using o As New Office("顧客", "", "", "", "取引先")
            o.Client("顧客", "あおい", #1/2/2024 10:00:00 AM#)
            o.Client("顧客", "いずみ", #1/3/2024 10:00:00 AM#)
            o.Client("顧客", "うえの", #1/3/2024 9:00:00 AM#)
            o.Client("取引先", "かわな", #1/2/2024 10:00:00 AM#)
            o.Client("取引先", "きくち", #1/3/2024 10:00:00 AM#)
            Dim f = o.Start()
            ' The default order is newest first: いずみ at 10:00 comes before うえの at 9:00 on the same
            ' day, then あおい a day earlier.
            Assert.Equal({"いずみ", "うえの", "あおい", "きくち"}, {f.Label101.Text, f.Label102.Text, f.Label103.Text, f.Label5101.Text})

            f.RadioButton2.Checked = True
            ' RadioButton2 sorts by name, which puts いずみ second; oldest-first would put うえの there.
            Assert.Equal({"あおい", "いずみ", "かわな"}, {f.Label101.Text, f.Label102.Text, f.Label5101.Text})
            ' Label201 shows the first row's date in yyyy/MM/dd HH:mm:ss form.
            Assert.Equal("2024/01/02 10:00:00", f.Label201.Text)

            Office.Click(f.Button3)
            Office.Click(f.Button1)
            ' Opening and then leaving the settings screen saves the choice, with 1 written for
            ' RadioButton2.
            Assert.Contains("顧客リストの並び順:1", File.ReadAllLines(o.SettingsFile))
            ' Start disposes the old form and makes a new one, which reads the saved order.
            f = o.Start()
            Assert.True(f.RadioButton2.Checked)
            Assert.Equal("あおい", f.Label101.Text)

            f.RadioButton1.Checked = True
            Assert.Equal("いずみ", f.Label101.Text)
        End Using
    End Sub

End Class
