Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32
Imports Mono.Data.Sqlite

' What the tests share: a work folder with the database made from the shipped schema and the
' seed rows of stubs/, the registry values that point at it, and the answering of dialogs.
' Tests.exe run with a program's path is also the child host of the YDdrjt01 tests.
Module TestKit

    Public ReadOnly Bin As String = Path.GetDirectoryName(GetType(TestKit).Assembly.Location) & "/"
    Public ReadOnly Root As String = Path.GetFullPath(Bin & "../")

    ' A fresh work folder, database and registry values; returns TempPath.
    Function NewWork() As String
        Dim Work As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & "/"
        Directory.CreateDirectory(Work & "temp")
        Using Key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\YD\COMMON")
            Key.SetValue("TempPath", Work & "temp/")
            Key.SetValue("DBPath", Work)
        End Using
        Using Conn As New SqliteConnection("Data Source=" & Work & "YukaidrDB.mdb")
            Conn.Open()
            Using Cmd As New SqliteCommand(File.ReadAllText(Root & "YDComMbsd/YukaidrDB.sql") & File.ReadAllText(Root & "stubs/seed.sql"), Conn)
                Cmd.ExecuteNonQuery()
            End Using
        End Using
        Return Work & "temp/"
    End Function

    ' Runs Action; each dialog it opens is read, then closed. Returns their texts.
    Function Answer(ByVal Action As Action) As List(Of String)
        Dim Texts As New List(Of String)
        Using Clock As New Timer With {.Interval = 200}
            AddHandler Clock.Tick, Sub() Texts.AddRange(CloseDialogs())
            Clock.Start()
            Action()
        End Using
        Return Texts
    End Function

    ' A message box gives its message, another dialog its controls' texts.
    Function CloseDialogs() As List(Of String)
        Dim Texts As New List(Of String)
        For Each Dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
            Dim Message As FieldInfo = Dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If Message IsNot Nothing Then
                Texts.Add(CStr(Message.GetValue(Dialog)))
            Else
                Texts.Add(String.Join(vbLf, Dialog.Controls.Cast(Of Control).Select(Function(c) c.Text)))
            End If
            Dialog.Close()
        Next
        Return Texts
    End Function

    ' Child host: runs the program given first with the other arguments, printing and closing
    ' each dialog it opens.
    Sub Main(ByVal Args() As String)
        Dim Clock As New Timer With {.Interval = 200}
        AddHandler Clock.Tick, Sub() CloseDialogs().ForEach(AddressOf Console.WriteLine)
        Clock.Start()
        Assembly.LoadFrom(Args(0)).EntryPoint.Invoke(Nothing, New Object() {Args.Skip(1).ToArray()})
    End Sub

    ' Runs YDdrjt01 through the child host; returns what it printed.
    Function RunPrintProgram(ByVal ParamArray Args() As String) As String
        Dim Info As New ProcessStartInfo("mono", """" & Bin & "Tests.exe"" """ & Bin & "YDdrjt01.exe"" " & String.Join(" ", Args)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using Child As Process = Process.Start(Info)
            Dim Output As String = Child.StandardOutput.ReadToEnd()
            Child.WaitForExit()
            Return Output
        End Using
    End Function

End Module
