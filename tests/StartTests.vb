''' <summary>
''' Checks that Start, given two tab names and three dated clients, captions only the first two tabs
''' and leaves the rest blank, lists the first tab's clients newest first with the newest date in
''' yyyy/MM/dd HH:mm:ss form, shows one page, and fills the second tab's list.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_CaptionsTheTabsAndListsTheClientsNewestFirst()
        Using o As New Office("顧客", "取引先")
            o.Client("顧客", "古川商店", #3/1/2024 10:00:00 AM#)
            o.Client("顧客", "新井工務店", #3/5/2024 10:00:00 AM#)
            o.Client("取引先", "佐藤", #3/2/2024 10:00:00 AM#)
            Dim f = o.Start()

            Assert.Equal("IXBEVIK", f.Text)
            Assert.Equal({"顧客", "取引先", "", "", ""}, {f.TabPage1.Text, f.TabPage2.Text, f.TabPage3.Text, f.TabPage4.Text, f.TabPage5.Text})
            Assert.Equal({"新井工務店", "古川商店", ""}, {f.Label101.Text, f.Label102.Text, f.Label103.Text})
            Assert.Equal("2024/03/05 10:00:00", f.Label201.Text)
            Assert.Equal("1/1ページ", f.lp01.Text)
            Assert.Equal("佐藤", f.Label2101.Text)
        End Using
    End Sub

End Class
