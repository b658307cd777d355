' Lists the customer folders of up to five category folders under one main folder, one category
' per tab and seven folders per page, and loads and saves the program's settings in a "key:value"
' text file named 設定.txt. 設定読込 must run before anything else, because it sets the form-level
' fields MainF and SubF01 to SubF05 that 顧客リスト and タブ設定 read. 顧客リスト and the previous and next page
' label handlers share the form-level PageNo. Each handler computes a target page from the page
' label and calls 顧客リスト, which wraps it into range and writes back the page it actually showed.
' 設定記録 writes back the same keys from the settings text boxes, so a save followed by 設定読込 reloads
' what the panel holds.
Imports System.IO


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills page PageNo of tab TabNo with up to seven customer folders: names go to l(0) to l(6),
    ''' modified dates to l(7) to l(13), and "page/total" to l(21). The radio buttons override
    ''' ListOrder, so the ListOrder passed in is used only when neither button is checked.
    ''' </summary>
    Private Sub 顧客リスト(ByVal TabNo As Integer, ByVal ListOrder As Integer)
        ' Folder name of the chosen tab's category. It stays empty for a TabNo outside 1 to 5,
        ' which ends the method at the empty check below.
        Dim Category As String = ""
        ' ln1 first holds the folder count, then serves as the key index while keys are built, and
        ' finally counts entries during the fill loop. ln2 holds the number of entries before the
        ' requested page.
        Dim ln1 As Integer = 0
        Dim ln2 As Integer = 0
        Dim di() As DirectoryInfo
        Dim d As DirectoryInfo
        ' The declared size does not matter, because the ReDim below resizes k to the folder count
        ' before any key is written.
        Dim k(7) As String
        Dim k1 As String


        ' Collects the label controls of the chosen tab into one array, so the fill loop further
        ' down can address any tab's slots by index alone.
        Dim l(22) As Label
        If RadioButton1.Checked = True Then
            ListOrder = 0
        ElseIf RadioButton2.Checked = True Then
            ListOrder = 1
        End If

        ' Maps the tab number to the category folder name loaded by 設定読込. 設定読込 has already emptied
        ' the names of folders that did not exist at load time.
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

        If Category = "" Then Exit Sub

        ' Both early exits happen before the labels are cleared, so a missing category folder
        ' leaves the tab's name, date and page labels as they were.
        If System.IO.Directory.Exists(MainF & "\" & Category) = False Then
            Exit Sub
        Else

            d = New DirectoryInfo(MainF & "\" & Category)
            ' Only the direct subfolders of the category folder are read, and each one is a single
            ' list entry. Files in the category folder are not listed.
            di = d.GetDirectories()
            ln1 = di.Count()
            ' Paging wraps around. A page past the last becomes page 1, and a page below 1 becomes
            ' the last page. With 15 folders there are (15+6)\7 = 3 pages, so PageNo 4 becomes 1
            ' and PageNo 0 becomes 3.
            If (ln1 + 6) \ 7 < PageNo Then
                PageNo = 1
            ElseIf PageNo < 1 Then
                PageNo = (ln1 + 6) \ 7
            End If

            ' With no subfolders this makes an empty array. Nothing is listed, PageNo ends as 0
            ' and the page label reads "0/0ページ".
            ReDim k(ln1 - 1)

            ' A ListOrder other than 0 or 1 matches neither case, so every key stays Nothing.
            Select Case ListOrder
                Case 0
                    ln1 = 0
                    For Each d In di
                        ' Each key joins the date text and the folder name, so one string sort
                        ' orders by either field. The display code below cuts the two parts apart
                        ' again at fixed offsets. The hour is written with two digits, so that
                        ' the date text sorts in date order.
                        k(ln1) = d.LastWriteTime.ToString("yyyy/MM/dd HH:mm:ss")
                        If k(ln1).Length = 19 Then
                            k(ln1) = k(ln1) & " " & d.Name
                        Else
                            k(ln1) = k(ln1) & "  " & d.Name
                        End If

                        ln1 = ln1 + 1
                    Next d
                ' Here the folder name comes first, so the sort below orders by name. The date
                ' part is CStr of the timestamp, which is in the current culture's general date
                ' format rather than the fixed one above. A 19-character date text gets one space
                ' and any other length gets two, so that an 18-character date still sits in the
                ' last 19 characters of the key.
                Case 1
                    ln1 = 0
                    For Each d In di
                        k(ln1) = CStr(d.LastWriteTime)
                        If k(ln1).Length = 19 Then
                            k(ln1) = d.Name & " " & k(ln1)
                        Else
                            k(ln1) = d.Name & "  " & k(ln1)
                        End If

                        ln1 = ln1 + 1
                    Next d
            End Select

            ' Date-first keys sorted and then reversed put the newest folder first. Name-first
            ' keys sorted ascending give name order. For example, folders A (older) and B (newer)
            ' list as B, A in order 0 and as A, B in order 1.
            If ListOrder = 0 Then
                Array.Sort(k)
                Array.Reverse(k)
            Else
                Array.Sort(k)
            End If


            ' For each tab this binds its 21 name, date and third-column labels plus its page
            ' label, and blanks the 21 labels. A short last page therefore leaves no names from
            ' the previous page. The page label is not blanked here, because it is always
            ' rewritten at the end.
            Select Case TabNo
                Case 1
                    l(0) = Label101
                    l(1) = Label102
                    l(2) = Label103
                    l(3) = Label104
                    l(4) = Label105
                    l(5) = Label106
                    l(6) = Label107
                    l(7) = Label201
                    l(8) = Label202
                    l(9) = Label203
                    l(10) = Label204
                    l(11) = Label205
                    l(12) = Label206
                    l(13) = Label207
                    l(14) = Label301
                    l(15) = Label302
                    l(16) = Label303
                    l(17) = Label304
                    l(18) = Label305
                    l(19) = Label306
                    l(20) = Label307
                    l(21) = lp01
                    Label101.Text = ""
                    Label102.Text = ""
                    Label103.Text = ""
                    Label104.Text = ""
                    Label105.Text = ""
                    Label106.Text = ""
                    Label107.Text = ""
                    Label201.Text = ""
                    Label202.Text = ""
                    Label203.Text = ""
                    Label204.Text = ""
                    Label205.Text = ""
                    Label206.Text = ""
                    Label207.Text = ""
                    Label301.Text = ""
                    Label302.Text = ""
                    Label303.Text = ""
                    Label304.Text = ""
                    Label305.Text = ""
                    Label306.Text = ""
                    Label307.Text = ""
                Case 2
                    l(0) = Label2101
                    l(1) = Label2102
                    l(2) = Label2103
                    l(3) = Label2104
                    l(4) = Label2105
                    l(5) = Label2106
                    l(6) = Label2107
                    l(7) = Label2201
                    l(8) = Label2202
                    l(9) = Label2203
                    l(10) = Label2204
                    l(11) = Label2205
                    l(12) = Label2206
                    l(13) = Label2207
                    l(14) = Label2301
                    l(15) = Label2302
                    l(16) = Label2303
                    l(17) = Label2304
                    l(18) = Label2305
                    l(19) = Label2306
                    l(20) = Label2307
                    l(21) = lp02
                    Label2101.Text = ""
                    Label2102.Text = ""
                    Label2103.Text = ""
                    Label2104.Text = ""
                    Label2105.Text = ""
                    Label2106.Text = ""
                    Label2107.Text = ""
                    Label2201.Text = ""
                    Label2202.Text = ""
                    Label2203.Text = ""
                    Label2204.Text = ""
                    Label2205.Text = ""
                    Label2206.Text = ""
                    Label2207.Text = ""
                    Label2301.Text = ""
                    Label2302.Text = ""
                    Label2303.Text = ""
                    Label2304.Text = ""
                    Label2305.Text = ""
                    Label2306.Text = ""
                    Label2307.Text = ""
                Case 3
                    l(0) = Label3101
                    l(1) = Label3102
                    l(2) = Label3103
                    l(3) = Label3104
                    l(4) = Label3105
                    l(5) = Label3106
                    l(6) = Label3107
                    l(7) = Label3201
                    l(8) = Label3202
                    l(9) = Label3203
                    l(10) = Label3204
                    l(11) = Label3205
                    l(12) = Label3206
                    l(13) = Label3207
                    l(14) = Label3301
                    l(15) = Label3302
                    l(16) = Label3303
                    l(17) = Label3304
                    l(18) = Label3305
                    l(19) = Label3306
                    l(20) = Label3307
                    l(21) = lp03
                    Label3101.Text = ""
                    Label3102.Text = ""
                    Label3103.Text = ""
                    Label3104.Text = ""
                    Label3105.Text = ""
                    Label3106.Text = ""
                    Label3107.Text = ""
                    Label3201.Text = ""
                    Label3202.Text = ""
                    Label3203.Text = ""
                    Label3204.Text = ""
                    Label3205.Text = ""
                    Label3206.Text = ""
                    Label3207.Text = ""
                    Label3301.Text = ""
                    Label3302.Text = ""
                    Label3303.Text = ""
                    Label3304.Text = ""
                    Label3305.Text = ""
                    Label3306.Text = ""
                    Label3307.Text = ""
                Case 4
                    l(0) = Label4101
                    l(1) = Label4102
                    l(2) = Label4103
                    l(3) = Label4104
                    l(4) = Label4105
                    l(5) = Label4106
                    l(6) = Label4107
                    l(7) = Label4201
                    l(8) = Label4202
                    l(9) = Label4203
                    l(10) = Label4204
                    l(11) = Label4205
                    l(12) = Label4206
                    l(13) = Label4207
                    l(14) = Label4301
                    l(15) = Label4302
                    l(16) = Label4303
                    l(17) = Label4304
                    l(18) = Label4305
                    l(19) = Label4306
                    l(20) = Label4307
                    l(21) = lp04
                    Label4101.Text = ""
                    Label4102.Text = ""
                    Label4103.Text = ""
                    Label4104.Text = ""
                    Label4105.Text = ""
                    Label4106.Text = ""
                    Label4107.Text = ""
                    Label4201.Text = ""
                    Label4202.Text = ""
                    Label4203.Text = ""
                    Label4204.Text = ""
                    Label4205.Text = ""
                    Label4206.Text = ""
                    Label4207.Text = ""
                    Label4301.Text = ""
                    Label4302.Text = ""
                    Label4303.Text = ""
                    Label4304.Text = ""
                    Label4305.Text = ""
                    Label4306.Text = ""
                    Label4307.Text = ""
                Case 5
                    l(0) = Label5101
                    l(1) = Label5102
                    l(2) = Label5103
                    l(3) = Label5104
                    l(4) = Label5105
                    l(5) = Label5106
                    l(6) = Label5107
                    l(7) = Label5201
                    l(8) = Label5202
                    l(9) = Label5203
                    l(10) = Label5204
                    l(11) = Label5205
                    l(12) = Label5206
                    l(13) = Label5207
                    l(14) = Label5301
                    l(15) = Label5302
                    l(16) = Label5303
                    l(17) = Label5304
                    l(18) = Label5305
                    l(19) = Label5306
                    l(20) = Label5307
                    l(21) = lp05
                    Label5101.Text = ""
                    Label5102.Text = ""
                    Label5103.Text = ""
                    Label5104.Text = ""
                    Label5105.Text = ""
                    Label5106.Text = ""
                    Label5107.Text = ""
                    Label5201.Text = ""
                    Label5202.Text = ""
                    Label5203.Text = ""
                    Label5204.Text = ""
                    Label5205.Text = ""
                    Label5206.Text = ""
                    Label5207.Text = ""
                    Label5301.Text = ""
                    Label5302.Text = ""
                    Label5303.Text = ""
                    Label5304.Text = ""
                    Label5305.Text = ""
                    Label5306.Text = ""
                    Label5307.Text = ""
            End Select

            ' Entries are numbered from 1 while walking the sorted keys. Only numbers above ln2
            ' belong to the page, so PageNo 3 gives ln2 = 14 and shows entries 15 to 21.
            ln1 = 0
            ln2 = PageNo * 7 - 7

            For Each k1 In k
                ln1 = ln1 + 1
                If ln1 > ln2 Then
                    ' VB treats a Nothing string as equal to "", so keys never filled when
                    ' ListOrder was neither 0 nor 1 also stop the loop here, leaving the page
                    ' blank.
                    If k1 = "" Then
                        Exit For
                    Else
                        ' The position on the page, from 1 to 7, picks name label l(position-1)
                        ' and date label l(position+6).
                        Select Case ln1 - ln2
                            Case 1
                                ' In date-first keys the first 19 characters are the date and the
                                ' name starts after one space at index 20. With two spaces the
                                ' date slice ends in one space, which Trim drops.
                                If ListOrder = 0 Then
                                    l(0).Text = k1.Substring(20)
                                    l(7).Text = k1.Substring(0, 19).Trim
                                Else
                                    ' In name-first keys the name is everything except the last 20
                                    ' characters, that is, the separator plus 19 date characters.
                                    ' With an 18-character date, two spaces make the key the name
                                    ' length plus 20, so the cut falls exactly at the name's end.
                                    l(0).Text = k1.Substring(0, k1.Length - 20)
                                    l(7).Text = k1.Substring(k1.Length - 19).Trim
                                End If

                            Case 2
                                If ListOrder = 0 Then
                                    l(1).Text = k1.Substring(20)
                                    l(8).Text = k1.Substring(0, 19).Trim
                                Else
                                    l(1).Text = k1.Substring(0, k1.Length - 20)
                                    l(8).Text = k1.Substring(k1.Length - 19).Trim
                                End If
                            Case 3
                                If ListOrder = 0 Then
                                    l(2).Text = k1.Substring(20)
                                    l(9).Text = k1.Substring(0, 19).Trim
                                Else
                                    l(2).Text = k1.Substring(0, k1.Length - 20)
                                    l(9).Text = k1.Substring(k1.Length - 19).Trim
                                End If
                            Case 4
                                If ListOrder = 0 Then
                                    l(3).Text = k1.Substring(20)
                                    l(10).Text = k1.Substring(0, 19).Trim
                                Else
                                    l(3).Text = k1.Substring(0, k1.Length - 20)
                                    l(10).Text = k1.Substring(k1.Length - 19).Trim
                                End If
                            Case 5
                                If ListOrder = 0 Then
                                    l(4).Text = k1.Substring(20)
                                    l(11).Text = k1.Substring(0, 19).Trim
                                Else
                                    l(4).Text = k1.Substring(0, k1.Length - 20)
                                    l(11).Text = k1.Substring(k1.Length - 19).Trim
                                End If
                            Case 6
                                If ListOrder = 0 Then
                                    l(5).Text = k1.Substring(20)
                                    l(12).Text = k1.Substring(0, 19).Trim
                                Else
                                    l(5).Text = k1.Substring(0, k1.Length - 20)
                                    l(12).Text = k1.Substring(k1.Length - 19).Trim
                                End If
                            Case 7
                                If ListOrder = 0 Then
                                    l(6).Text = k1.Substring(20)
                                    l(13).Text = k1.Substring(0, 19).Trim
                                Else
                                    l(6).Text = k1.Substring(0, k1.Length - 20)
                                    l(13).Text = k1.Substring(k1.Length - 19).Trim
                                End If
                                ' Leaving the loop right after the seventh slot keeps ln1 equal to
                                ' the number of the last entry shown, which the page calculation
                                ' below depends on.
                                Exit For
                        End Select
                    End If
                End If
            Next k1

            ' PageNo is recomputed as the page holding the last entry shown, that is, ln1 rounded
            ' up to a multiple of seven. For example, page 3 of 17 entries stops at ln1 = 17,
            ' giving 17\7+1 = 3, and a full page 2 stops at 14, giving 2.
            If ln1 Mod 7 = 0 Then
                PageNo = ln1 \ 7
            Else
                PageNo = ln1 \ 7 + 1
            End If
            ' The total is the key count rounded up to whole pages of seven, so 15 keys show "3"
            ' pages. The handlers below read the number before "/" to find the current page.
            l(21).Text = PageNo & "/" & ((k.Count + 6) \ 7) & "ページ"

        End If
    End Sub

    ''' <summary>
    ''' Reads 設定.txt line by line into the folder fields and the settings text boxes, then clears
    ''' folders that do not exist and fills empty captions and names with defaults.
    ''' </summary>
    Private Sub 設定読込()
        Dim st As String
        ' The file is looked up in the current directory at the time of the call. 設定記録 sets that
        ' directory to StartDir before it writes.
        Dim fp As String = System.IO.Directory.GetCurrentDirectory() & "\設定.txt"
        Dim ListOrder As Integer

        ' The file is read whole and closed at once, so it is not left open if a line below throws.
        Dim sr As New IO.StringReader(IO.File.ReadAllText(fp, System.Text.Encoding.Default))
        st = sr.ReadLine()

        ' The loop ends at the end of the file, where ReadLine returns Nothing, and also at the
        ' first empty line, because VB compares Nothing and "" as equal. Any settings below a
        ' blank line are ignored.
        While st <> vbNullString

            ' Each key is matched on its exact character count, and its value starts one past
            ' that, skipping the ":" separator. For example, "メインフォルダ" is 7 characters, so its
            ' value starts at index 8. Left takes a line shorter than the count whole, so a short
            ' line, such as a key with an empty value, just fails the longer keys tried before its own.
            If Strings.Left(st, 7) = "メインフォルダ" Then
                ' MainF is also mirrored into TextBox3101, because 設定記録 saves the main folder from
                ' that box and not from the field.
                MainF = st.Substring(8)
                TextBox3101.Text = MainF
            ElseIf Strings.Left(st, 7) = "サブフォルダ1" Then
                SubF01 = st.Substring(8)
            ElseIf Strings.Left(st, 7) = "サブフォルダ2" Then
                SubF02 = st.Substring(8)
            ElseIf Strings.Left(st, 7) = "サブフォルダ3" Then
                SubF03 = st.Substring(8)
            ElseIf Strings.Left(st, 7) = "サブフォルダ4" Then
                SubF04 = st.Substring(8)
            ElseIf Strings.Left(st, 7) = "サブフォルダ5" Then
                SubF05 = st.Substring(8)

            ElseIf Strings.Left(st, 7) = "バックアップ先" Then
                TextBox3102.Text = st.Substring(8)

            ElseIf Strings.Left(st, 6) = "書類ボタン1" Then
                TextBox3103.Text = st.Substring(7)
            ElseIf Strings.Left(st, 8) = "書類1のファイル" Then
                TextBox3104.Text = st.Substring(9)
            ElseIf Strings.Left(st, 6) = "書類ボタン2" Then
                TextBox3105.Text = st.Substring(7)
            ElseIf Strings.Left(st, 8) = "書類2のファイル" Then
                TextBox3106.Text = st.Substring(9)
            ElseIf Strings.Left(st, 6) = "書類ボタン3" Then
                TextBox3107.Text = st.Substring(7)
            ElseIf Strings.Left(st, 8) = "書類3のファイル" Then
                TextBox3108.Text = st.Substring(9)
            ElseIf Strings.Left(st, 6) = "書類ボタン4" Then
                TextBox3109.Text = st.Substring(7)
            ElseIf Strings.Left(st, 8) = "書類4のファイル" Then
                TextBox3110.Text = st.Substring(9)
            ElseIf Strings.Left(st, 6) = "書類ボタン5" Then
                TextBox3111.Text = st.Substring(7)
            ElseIf Strings.Left(st, 8) = "書類5のファイル" Then
                TextBox3112.Text = st.Substring(9)
            ElseIf Strings.Left(st, 6) = "書類ボタン6" Then
                TextBox3113.Text = st.Substring(7)
            ElseIf Strings.Left(st, 8) = "書類6のファイル" Then
                TextBox3114.Text = st.Substring(9)
            ElseIf Strings.Left(st, 6) = "書類ボタン7" Then
                TextBox3115.Text = st.Substring(7)
            ElseIf Strings.Left(st, 8) = "書類7のファイル" Then
                TextBox3116.Text = st.Substring(9)
            ElseIf Strings.Left(st, 8) = "書類8のフォルダ" Then
                TextBox3118.Text = st.Substring(9)
            ElseIf Strings.Left(st, 5) = "地図サイト" Then
                TextBox3124.Text = st.Substring(6)
            ElseIf Strings.Left(st, 6) = "ソフト表示名" Then
                TextBox3125.Text = st.Substring(7)
                Me.Text = st.Substring(7)
            ElseIf Strings.Left(st, 9) = "顧客リストの並び順" Then
                ' The text is converted to Integer implicitly, so a value that is not a number
                ' throws. If this key is absent, ListOrder stays 0 and date order is chosen.
                ListOrder = st.Substring(10)
            End If



            st = sr.ReadLine()
        End While
        sr.Close()

        ' A stored value other than 0 or 1 changes neither radio button, so each keeps its
        ' designer state.
        If ListOrder = 0 Then
            RadioButton1.Checked = True
        ElseIf ListOrder = 1 Then
            RadioButton2.Checked = True
        End If


        ' A category folder that does not exist under MainF is emptied. 顧客リスト then exits at once
        ' for that tab and タブ設定 gives the tab an empty title. The text box shows the emptied
        ' value, so the next save drops the name.
        If Not System.IO.Directory.Exists(MainF & "\" & SubF01) Then
            SubF01 = ""
        End If
        TextBox3119.Text = SubF01
        If Not System.IO.Directory.Exists(MainF & "\" & SubF02) Then
            SubF02 = ""
        End If
        TextBox3120.Text = SubF02
        If Not System.IO.Directory.Exists(MainF & "\" & SubF03) Then
            SubF03 = ""
        End If
        TextBox3121.Text = SubF03
        If Not System.IO.Directory.Exists(MainF & "\" & SubF04) Then
            SubF04 = ""
        End If
        TextBox3122.Text = SubF04
        If Not System.IO.Directory.Exists(MainF & "\" & SubF05) Then
            SubF05 = ""
        End If
        TextBox3123.Text = SubF05


        ' The backup destination is kept only if that folder exists now. Otherwise it is emptied,
        ' and the next save stores the empty value.
        If Not System.IO.Directory.Exists(TextBox3102.Text) Then
            TextBox3102.Text = ""
        End If


        ' Each empty button caption gets a numbered default, and the caption is copied onto the
        ' matching shorui button. The text box and the button therefore always agree after
        ' loading.
        If TextBox3103.Text = "" Then
            TextBox3103.Text = "書類1"


        End If
        shorui1.Text = TextBox3103.Text

        If TextBox3105.Text = "" Then
            TextBox3105.Text = "書類2"
        End If
        shorui2.Text = TextBox3105.Text

        If TextBox3107.Text = "" Then
            TextBox3107.Text = "書類3"
        End If
        shorui3.Text = TextBox3107.Text

        If TextBox3109.Text = "" Then
            TextBox3109.Text = "書類4"
        End If
        shorui4.Text = TextBox3109.Text

        If TextBox3111.Text = "" Then
            TextBox3111.Text = "書類5"
        End If
        shorui5.Text = TextBox3111.Text

        If TextBox3113.Text = "" Then
            TextBox3113.Text = "書類6"
        End If
        shorui6.Text = TextBox3113.Text

        If TextBox3115.Text = "" Then
            TextBox3115.Text = "書類7"
        End If
        shorui7.Text = TextBox3115.Text

        ' The folder for document 8 is dropped in the same way when it does not exist.
        If Not System.IO.Directory.Exists(TextBox3118.Text) Then
            TextBox3118.Text = ""
        End If

        ' With no map site in the file, a fixed default map address is used.
        If TextBox3124.Text = "" Then
            TextBox3124.Text = "http://maps.google.co.jp/maps?hl=ja&tab=wl"
        End If

        ' With no display name in the file, a built-in default name is used for the text box and
        ' Label1.
        If TextBox3125.Text = "" Then
            TextBox3125.Text = "IXBEVIK"
        End If

        Me.Label1.Text = TextBox3125.Text
    End Sub
    ''' <summary>
    ''' Writes every setting in the same "key:value" form and with the same keys that 設定読込 matches.
    ''' Each value is written after the colon, so the fixed offsets there find it.
    ''' </summary>
    Private Sub 設定記録()


        ' When neither radio button is checked, this keeps the Integer default 0, so date order is
        ' saved.
        Dim ListOrder As Integer

        If RadioButton1.Checked = True Then
            ListOrder = 0
        ElseIf RadioButton2.Checked = True Then
            ListOrder = 1
        End If

        ' The file is written relative to StartDir, while 設定読込 reads from whatever the current
        ' directory is. After this call both refer to the same file.
        System.IO.Directory.SetCurrentDirectory(StartDir)
        ' The False argument overwrites the whole file instead of appending to it.
        ' Encoding.Default matches the encoding used when reading.
        Dim sw As New IO.StreamWriter("設定.txt", False, System.Text.Encoding.Default)
        ' All values come from the settings text boxes rather than the fields. Edits made on the
        ' settings panel are saved even though the fields still hold the old values until 設定読込
        ' runs again.
        sw.WriteLine("メインフォルダ:" & TextBox3101.Text)
        sw.WriteLine("サブフォルダ1:" & TextBox3119.Text)
        sw.WriteLine("サブフォルダ2:" & TextBox3120.Text)
        sw.WriteLine("サブフォルダ3:" & TextBox3121.Text)
        sw.WriteLine("サブフォルダ4:" & TextBox3122.Text)
        sw.WriteLine("サブフォルダ5:" & TextBox3123.Text)
        sw.WriteLine("バックアップ先:" & TextBox3102.Text)
        sw.WriteLine("書類ボタン1:" & TextBox3103.Text)
        sw.WriteLine("書類1のファイル:" & TextBox3104.Text)
        sw.WriteLine("書類ボタン2:" & TextBox3105.Text)
        sw.WriteLine("書類2のファイル:" & TextBox3106.Text)
        sw.WriteLine("書類ボタン3:" & TextBox3107.Text)
        sw.WriteLine("書類3のファイル:" & TextBox3108.Text)
        sw.WriteLine("書類ボタン4:" & TextBox3109.Text)
        sw.WriteLine("書類4のファイル:" & TextBox3110.Text)
        sw.WriteLine("書類ボタン5:" & TextBox3111.Text)
        sw.WriteLine("書類5のファイル:" & TextBox3112.Text)
        sw.WriteLine("書類ボタン6:" & TextBox3113.Text)
        sw.WriteLine("書類6のファイル:" & TextBox3114.Text)
        sw.WriteLine("書類ボタン7:" & TextBox3115.Text)
        sw.WriteLine("書類7のファイル:" & TextBox3116.Text)
        sw.WriteLine("書類8のフォルダ:" & TextBox3118.Text)
        sw.WriteLine("地図サイト:" & TextBox3124.Text)
        sw.WriteLine("ソフト表示名:" & TextBox3125.Text)
        ' The order is saved as the number 0 or 1, which 設定読込 converts back to an Integer.
        sw.WriteLine("顧客リストの並び順:" & ListOrder)

        ' The closing empty line ends the reading loop in 設定読込, which also stops at the first
        ' blank line.
        sw.WriteLine()
        sw.Close()
    End Sub
    ''' <summary>
    ''' Each tab is titled with its category folder name. This must run after 設定読込, and a category
    ''' emptied there gives an empty tab title.
    ''' </summary>
    Private Sub タブ設定()
        TabPage1.Text = SubF01
        TabPage2.Text = SubF02
        TabPage3.Text = SubF03
        TabPage4.Text = SubF04
        TabPage5.Text = SubF05
    End Sub

    ''' <summary>
    ''' Settings are loaded first, because the tab titles and folder listings both read the folder
    ''' fields that 設定読込 fills.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        設定読込()
        タブ設定()

        ' PageNo is reset before each tab's listing, because 顧客リスト leaves it at the page it
        ' showed, or 0 for an empty category. The order argument 0 is overridden whenever a radio
        ' button is checked.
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
    End Sub

    ''' <summary>
    ''' Hides the four panels, so the caller shows the one it wants.
    ''' </summary>
    Private Sub パネル非表示()
        atesaki.Visible = False
        sentaku.Visible = False
        shinki.Visible = False
        settei.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the selection panel with an instruction to pick a document's addressee or register a
    ''' new one.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        パネル非表示()
        sentaku.Visible = True
        Label2.Text = "書類の宛先を選んでください。ない場合は新規登録してください。"
    End Sub

    ''' <summary>
    ''' The categories that are set are offered, the one of the tab shown chosen. SaveOnLeave is set
    ''' after the panel is shown, so only leaving it with edits asks to save.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        パネル非表示()
        ComboBox1.Items.Clear()
        For Each s As String In New String() {SubF01, SubF02, SubF03, SubF04, SubF05}
            If s <> "" Then ComboBox1.Items.Add(s)
        Next
        ComboBox1.Text = TabControl1.SelectedTab.Text
        shinki.Visible = True
        SaveOnLeave = True
    End Sub

    ''' <summary>
    ''' SaveOnLeave makes settei_VisibleChanged save and reload the settings when another screen is
    ''' chosen.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button204.Click
        パネル非表示()
        settei.Visible = True
        SaveOnLeave = True
    End Sub


    ''' <summary>
    ''' The label text has the form "current/total", so "2/3ページ" gives page 3. Going past the last
    ''' page wraps to 1 inside 顧客リスト. This needs lp01 to already contain "/", which every completed
    ''' listing writes.
    ''' </summary>
    Private Sub Labeltugi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labeltugi.Click
        PageNo = CDbl(lp01.Text.Substring(0, lp01.Text.IndexOf("/"))) + 1
        顧客リスト(1, 0)
    End Sub

    ''' <summary>
    ''' Page 1 minus one is 0, which 顧客リスト turns into the last page. A "0/0ページ" label stays at 0 in
    ''' either direction.
    ''' </summary>
    Private Sub Labelmae_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labelmae.Click
        PageNo = CDbl(lp01.Text.Substring(0, lp01.Text.IndexOf("/"))) - 1
        顧客リスト(1, 0)
    End Sub

    ''' <summary>
    ''' Previous page for tab 2, read from lp02 the same way as tab 1.
    ''' </summary>
    Private Sub Label2401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2401.Click
        PageNo = CDbl(lp02.Text.Substring(0, lp02.Text.IndexOf("/"))) - 1
        顧客リスト(2, 0)
    End Sub
    ''' <summary>
    ''' Next page for tab 2. The wrap past the last page happens in 顧客リスト.
    ''' </summary>
    Private Sub Label2403_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2403.Click
        PageNo = CDbl(lp02.Text.Substring(0, lp02.Text.IndexOf("/"))) + 1
        顧客リスト(2, 0)
    End Sub

    ''' <summary>
    ''' Previous page for tab 3, based on the number before "/" in lp03.
    ''' </summary>
    Private Sub Label3401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3401.Click
        PageNo = CDbl(lp03.Text.Substring(0, lp03.Text.IndexOf("/"))) - 1
        顧客リスト(3, 0)
    End Sub
    ''' <summary>
    ''' Next page for tab 3.
    ''' </summary>
    Private Sub Label3403_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3403.Click
        PageNo = CDbl(lp03.Text.Substring(0, lp03.Text.IndexOf("/"))) + 1
        顧客リスト(3, 0)
    End Sub

    ''' <summary>
    ''' Previous page for tab 4, based on lp04.
    ''' </summary>
    Private Sub Label4401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4401.Click
        PageNo = CDbl(lp04.Text.Substring(0, lp04.Text.IndexOf("/"))) - 1
        顧客リスト(4, 0)
    End Sub
    ''' <summary>
    ''' Next page for tab 4.
    ''' </summary>
    Private Sub Label4403_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4403.Click
        PageNo = CDbl(lp04.Text.Substring(0, lp04.Text.IndexOf("/"))) + 1
        顧客リスト(4, 0)
    End Sub

    ''' <summary>
    ''' Previous page for tab 5, based on lp05.
    ''' </summary>
    Private Sub Label5401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5401.Click
        PageNo = CDbl(lp05.Text.Substring(0, lp05.Text.IndexOf("/"))) - 1
        顧客リスト(5, 0)
    End Sub
    ''' <summary>
    ''' Next page for tab 5.
    ''' </summary>
    Private Sub Label5403_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5403.Click
        PageNo = CDbl(lp05.Text.Substring(0, lp05.Text.IndexOf("/"))) + 1
        顧客リスト(5, 0)
    End Sub

    ''' <summary>
    ''' Clicking a name slot passes the folder name it shows and its tab number to 宛先読込. A blank
    ''' slot on a short page passes an empty string.
    ''' </summary>
    Private Sub Label101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label101.Click
        宛先読込(Label101.Text, 1)
    End Sub

    Private Sub Label102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label102.Click
        宛先読込(Label102.Text, 1)
    End Sub
    Private Sub Label103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label103.Click
        宛先読込(Label103.Text, 1)
    End Sub
    Private Sub Label104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label104.Click
        宛先読込(Label104.Text, 1)
    End Sub
    Private Sub Label105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label105.Click
        宛先読込(Label105.Text, 1)
    End Sub
    Private Sub Label106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label106.Click
        宛先読込(Label106.Text, 1)
    End Sub
    Private Sub Label107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label107.Click
        宛先読込(Label107.Text, 1)
    End Sub

    ''' <summary>
    ''' The tab 2 name slots pass their text with tab number 2.
    ''' </summary>
    Private Sub Label2101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2101.Click
        宛先読込(Label2101.Text, 2)
    End Sub
    Private Sub Label2102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2102.Click
        宛先読込(Label2102.Text, 2)
    End Sub
    Private Sub Label2103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2103.Click
        宛先読込(Label2103.Text, 2)
    End Sub
    Private Sub Label2104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2104.Click
        宛先読込(Label2104.Text, 2)
    End Sub
    Private Sub Label2105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2105.Click
        宛先読込(Label2105.Text, 2)
    End Sub
    Private Sub Label2106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2106.Click
        宛先読込(Label2106.Text, 2)
    End Sub
    Private Sub Label2107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2107.Click
        宛先読込(Label2107.Text, 2)
    End Sub

    ''' <summary>
    ''' The tab 3 name slots pass their text with tab number 3.
    ''' </summary>
    Private Sub Label3101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3101.Click
        宛先読込(Label3101.Text, 3)
    End Sub
    Private Sub Label3102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3102.Click
        宛先読込(Label3102.Text, 3)
    End Sub
    Private Sub Label3103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3103.Click
        宛先読込(Label3103.Text, 3)
    End Sub
    Private Sub Label3104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3104.Click
        宛先読込(Label3104.Text, 3)
    End Sub
    Private Sub Label3105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3105.Click
        宛先読込(Label3105.Text, 3)
    End Sub
    Private Sub Label3106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3106.Click
        宛先読込(Label3106.Text, 3)
    End Sub
    Private Sub Label3107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3107.Click
        宛先読込(Label3107.Text, 3)
    End Sub

    ''' <summary>
    ''' The tab 4 name slots pass their text with tab number 4.
    ''' </summary>
    Private Sub Label4101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4101.Click
        宛先読込(Label4101.Text, 4)
    End Sub
    Private Sub Label4102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4102.Click
        宛先読込(Label4102.Text, 4)
    End Sub
    Private Sub Label4103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4103.Click
        宛先読込(Label4103.Text, 4)
    End Sub
    Private Sub Label4104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4104.Click
        宛先読込(Label4104.Text, 4)
    End Sub
    Private Sub Label4105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4105.Click
        宛先読込(Label4105.Text, 4)
    End Sub
    Private Sub Label4106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4106.Click
        宛先読込(Label4106.Text, 4)
    End Sub
    Private Sub Label4107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4107.Click
        宛先読込(Label4107.Text, 4)
    End Sub

    ''' <summary>
    ''' The tab 5 name slots pass their text with tab number 5.
    ''' </summary>
    Private Sub Label5101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5101.Click
        宛先読込(Label5101.Text, 5)
    End Sub
    Private Sub Label5102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5102.Click
        宛先読込(Label5102.Text, 5)
    End Sub

End Class
