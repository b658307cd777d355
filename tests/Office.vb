Imports System.Text

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A main folder with category and client folders in a temporary folder, and Form1 started there
''' with the shipped 設定.txt pointed at it, as the program starts in the folder that holds 設定.txt.
''' </summary>
Friend NotInheritable Class Office
    Implements IDisposable

    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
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

    Public Function Client(ByVal category As String, ByVal name As String, ByVal written As Date) As String
        Dim folder As String = Path.Combine(Main, category, name)
        Directory.CreateDirectory(folder)
        Directory.SetLastWriteTime(folder, written)
        Return folder
    End Function

    ''' <summary>Writes 設定.txt from the shipped one, with the main folder, the categories and the given changes.</summary>
    Public Sub Settings(ParamArray changes() As String)
        Dim lines As New List(Of String)(File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "設定.txt")))
        For i As Integer = 0 To lines.Count - 1
            Dim key As String = lines(i).Substring(0, lines(i).IndexOf(":") + 1)
            If key = "メインフォルダ:" Then lines(i) = key & Main
            If key.StartsWith("サブフォルダ") Then
                Dim n As Integer = CInt(key.Substring(6, 1))
                lines(i) = key & If(n <= categories.Length, categories(n - 1), "")
            End If
            For Each change As String In changes
                If change.StartsWith(key) AndAlso key <> "" Then lines(i) = change
            Next
        Next
        File.WriteAllLines(Path.Combine(Root, "設定.txt"), lines, New UTF8Encoding(True))
    End Sub

    Public Function Start() As telreria.Form1
        If Not File.Exists(Path.Combine(Root, "設定.txt")) Then Settings()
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
End Class
