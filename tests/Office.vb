Imports System.Reflection
Imports System.Text

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A main folder with category and client folders in a temporary folder, and Form1 started there
''' with the shipped 設定.txt pointed at it, as the program starts in the folder that holds 設定.txt.
''' </summary>
Friend NotInheritable Class Office
    Implements IDisposable

    ' No dot in the folder names: 書類表示 looks for the extension's dot in the whole path.
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName().Replace(".", ""))
    Public ReadOnly Main As String = Path.Combine(Root, "main")
    Public Form As telreria.Form1
    Private ReadOnly categories() As String
    Private ReadOnly startDir As String = Directory.GetCurrentDirectory()

    Public Sub New(ParamArray categories() As String)
        Me.categories = categories
        For Each c As String In categories
            Directory.CreateDirectory(Path.Combine(Main, c))
        Next
    End Sub

    ''' <summary>A client folder dated written; with info, also its info file, 書類 and 写真.</summary>
    Public Function Client(ByVal category As String, ByVal name As String, ByVal written As Date, Optional ByVal info As String = Nothing) As String
        Dim folder As String = Path.Combine(Main, category, name)
        Directory.CreateDirectory(folder)
        If info IsNot Nothing Then
            File.WriteAllText(Path.Combine(folder, name & "_情報.txt"), info)
            Directory.CreateDirectory(Path.Combine(folder, "書類"))
            Directory.CreateDirectory(Path.Combine(folder, "写真"))
        End If
        Directory.SetLastWriteTime(folder, written)
        Return folder
    End Function

    ''' <summary>Writes 設定.txt from the shipped one, with the main folder, the categories and the given lines.</summary>
    Public Sub Settings(ParamArray changes() As String)
        Dim lines As New List(Of String)(File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "設定.txt")))
        For i As Integer = 0 To lines.Count - 1
            Dim key As String = lines(i).Substring(0, lines(i).IndexOf(":") + 1)
            If key = "" Then Continue For
            If key = "メインフォルダ:" Then lines(i) = key & Main
            If key.StartsWith("サブフォルダ") Then
                Dim n As Integer = CInt(key.Substring(6, 1))
                lines(i) = key & If(n <= categories.Length, categories(n - 1), "")
            End If
            For Each change As String In changes
                If change.StartsWith(key) Then lines(i) = change
            Next
        Next
        File.WriteAllLines(SettingsFile, lines, New UTF8Encoding(True))
    End Sub

    Public ReadOnly Property SettingsFile As String
        Get
            Return Path.Combine(Root, "設定.txt")
        End Get
    End Property

    Public Function Start() As telreria.Form1
        If Not File.Exists(SettingsFile) Then Settings()
        If Form IsNot Nothing Then Form.Dispose()
        Directory.SetCurrentDirectory(Root)
        Form = New telreria.Form1()
        Form.Show()
        Application.DoEvents()
        Return Form
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then Form.Dispose()
        Directory.SetCurrentDirectory(startDir)
        Directory.Delete(Root, True)
    End Sub

    ''' <summary>Clicks a control as the mouse does, through its OnClick.</summary>
    Public Shared Sub Click(ByVal c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Public Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        Try
            GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub
End Class

''' <summary>
''' Answers the dialogs that the next steps open, in order, and keeps the texts of the message
''' boxes. A reply is a button's text (Yes, No, OK), or for a file dialog the file to open. A dialog
''' with no reply left is closed with its last button.
''' </summary>
Friend NotInheritable Class Answers
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly replies As Queue(Of String)
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 20}

    Public Sub New(ParamArray replies() As String)
        Me.replies = New Queue(Of String)(replies)
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not box.Modal OrElse Not answered.Add(box) Then Continue For
            Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(box)))
            Dim buttons As List(Of Button) = box.Controls.OfType(Of Button)().ToList()
            Dim reply As String = If(replies.Count = 0, buttons.Last().Text, replies.Dequeue())
            Dim button As Button = buttons.FirstOrDefault(Function(b) b.Text = reply)
            If button Is Nothing Then
                box.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox)).OrderBy(Function(c) c.Top).First().Text = reply
                button = buttons.First(Function(b) b.Text = "Open")
            End If
            ' Clicked after this tick, so a box that the click opens is answered too.
            box.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class
