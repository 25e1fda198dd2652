Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' The test runner. Each Test_ method runs on its own new database made from src/schema.sql and
''' seeded by Seed, with the program started as its start command starts it (Form1, the main
''' form). Message boxes and file dialogs are answered from Answers and Files, and what the
''' message boxes said is kept in Said.
''' </summary>
Module Harness
    Public Said As New List(Of String)
    Public Answers As New Queue(Of DialogResult)
    Public Files As New Queue(Of String)
    ''' <summary>What the user does in the program's own modal dialogs, one action a dialog.</summary>
    Public Actions As New Queue(Of Action(Of Form))
    Private WithEvents Answerer As New Timer With {.Interval = 50}
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Function Main() As Integer
        Dim passed As Integer = 0, failed As Integer = 0
        Answerer.Start()
        For Each test In From t In GetType(Harness).Assembly.GetTypes() From m In t.GetMethods() Where m.Name.StartsWith("Test_") Order By t.Name, m.MetadataToken Select m
            Try
                Fresh()
                test.Invoke(Nothing, Nothing)
                passed += 1
                Console.WriteLine("ok   " & test.DeclaringType.Name & "." & test.Name)
            Catch ex As Exception
                Dim inner = If(ex.InnerException, ex)
                failed += 1
                Console.WriteLine("FAIL " & test.DeclaringType.Name & "." & test.Name & ": " & inner.Message & vbLf & inner.StackTrace)
            End Try
            With VelriRel.My.MyProject.Forms
                .Password = Nothing
                .SearchMembers = Nothing
                .Reports = Nothing
                .Form1 = Nothing
            End With
            Pump()
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function

    ''' <summary>The database file, under the folder that Form1 sets as DataDirectory.</summary>
    Function Database() As String
        Return IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "ResultCombiner", "ResultCombinerDB.sdf")
    End Function

    Sub Fresh()
        Said.Clear()
        Answers.Clear()
        Files.Clear()
        Actions.Clear()
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(Database))
        IO.File.Delete(Database)
        Using c As New SqliteConnection("Data Source=" & Database)
            c.Open()
            Call New SqliteCommand(IO.File.ReadAllText(Data("schema.sql")), c).ExecuteNonQuery()
        End Using
        ' Form1's shared constructor, on the first test, sets DataDirectory and backs the file up.
        Runtime.CompilerServices.RuntimeHelpers.RunClassConstructor(GetType(VelriRel.Form1).TypeHandle)
        Seed.Load()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
    End Sub

    ''' <summary>Starts the program: its main form, which opens the Menu.</summary>
    Function Start() As VelriRel.Form1
        Dim main = VelriRel.My.MyProject.Forms.Form1
        main.Show()
        Pump()
        Return main
    End Function

    Function Data(ByVal name As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", name)
    End Function

    Sub Pump(Optional ByVal ms As Integer = 100)
        Dim until = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While Now < until
    End Sub

    ''' <summary>Raises a control's event as the user's key, click or focus would.</summary>
    Sub Raise(ByVal control As Object, ByVal handler As String, ByVal args As EventArgs)
        Try
            control.GetType().GetMethod(handler, Hidden, Nothing, New Type() {args.GetType()}, Nothing).Invoke(control, New Object() {args})
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
        Pump(20)
    End Sub

    Sub Press(ByVal box As Control, ByVal key As Keys)
        Raise(box, "OnKeyUp", New KeyEventArgs(key))
    End Sub

    ''' <summary>Fills a bound box and leaves it, as the user does.</summary>
    Sub Edit(ByVal box As Control, ByVal text As String)
        box.Text = text
        Raise(box, "OnValidating", New ComponentModel.CancelEventArgs())
    End Sub

    ''' <summary>Types text into a box one key at a time, through its key filters.</summary>
    Sub Type(ByVal box As TextBox, ByVal text As String)
        For Each ch In text
            Dim e As New KeyPressEventArgs(ch)
            Raise(box, "OnKeyPress", e)
            If Not e.Handled And e.KeyChar <> ChrW(0) Then box.AppendText(e.KeyChar)
            Raise(box, "OnKeyUp", New KeyEventArgs(CType(Asc(Char.ToUpper(ch)), Keys)))
        Next
    End Sub

    Function Child(Of T As Form)(ByVal main As Form) As T
        Return main.MdiChildren.OfType(Of T).LastOrDefault
    End Function

    Sub Expect(ByVal condition As Boolean, ByVal what As String)
        If Not condition Then Throw New Exception("expected " & what & "; message boxes said: " & String.Join(" | ", Said))
    End Sub

    Sub ExpectSaid(ByVal text As String)
        Expect(Said.Any(Function(s) s.Contains(text)), "a message with """ & text & """")
    End Sub

    Private Answered As New HashSet(Of Form)

    Private Sub Answer() Handles Answerer.Tick
        Answered.RemoveWhere(Function(h) Not h.Visible)
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(o) Not Answered.Contains(o)).ToList
            If f.GetType.Name = "MessageBoxForm" Then
                Said.Add(f.GetType.GetField("msgbox_text", Hidden).GetValue(f))
                f.DialogResult = If(Answers.Count > 0, Answers.Dequeue, DialogResult.Yes)
            ElseIf f.Modal And f.GetType.Assembly Is GetType(VelriRel.Form1).Assembly And Actions.Count > 0 Then
                f.BeginInvoke(Actions.Dequeue(), f)
            ElseIf f.GetType.Name = "DialogForm" Then
                ' The click runs from the message loop, so a message box that the dialog's FileOk
                ' shows is answered too.
                Answered.Add(f)
                Dim dialog = f.GetType.GetField("owner", Hidden).GetValue(f)
                Dim field = Function(name As String) GetType(FileDialog).GetField(name, Hidden).GetValue(dialog)
                If Files.Count > 0 Then CType(field("fileNameComboBox"), ComboBox).Text = Files.Dequeue
                f.BeginInvoke(New Action(AddressOf CType(field(If(CType(field("fileNameComboBox"), ComboBox).Text = "", "cancelButton", "openSaveButton")), Button).PerformClick))
            End If
        Next
    End Sub
End Module
