' A test's own VirtualDJ: a temporary home holding settings.xml, 32-bit and 64-bit run folders, and the
' registry values that point at them. It starts Form1 as the program does, pumps its messages and
' answers its message boxes.
Public Class Vdj
    Implements IDisposable

    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "vdj-" & Path.GetRandomFileName())
    Public ReadOnly Home As String = Path.Combine(Root, "home")
    Public ReadOnly Run32 As String = Path.Combine(Root, "run32")
    Public ReadOnly Run64 As String = Path.Combine(Root, "run64")
    Public ReadOnly Profiles As String = Path.Combine(Home, "Profiles by selbeto")
    ''' <summary>The text of every message box shown, in order.</summary>
    Public ReadOnly Said As New List(Of String)
    Private ReadOnly answers As New Queue(Of DialogResult)
    Private ReadOnly forms As New List(Of Form1)
    Private WithEvents answerer As New Timer With {.Interval = 20}

    ''' <summary>The run folders hold empty files under these names unless <paramref name="standIn"/>
    ''' asks for copies of the stand-in VirtualDJ that can be started.</summary>
    Public Sub New(Optional standIn As Boolean = False)
        For Each folder In {Run32, Run64}
            Directory.CreateDirectory(folder)
            For Each name In {"virtualdj8.exe", "virtualdj8 beta.exe"}
                If standIn Then File.Copy(Path.Combine(Stubs, "bin", "virtualdj8.exe"), Path.Combine(folder, name)) Else File.WriteAllText(Path.Combine(folder, name), "")
            Next
        Next
        Directory.CreateDirectory(Home)
        File.WriteAllText(Path.Combine(Home, "settings.xml"), Sample())
        Dim key = "HKEY_CURRENT_USER\Software\VirtualDJ"
        Microsoft.Win32.Registry.SetValue(key, "HomeFolder", Home)
        Microsoft.Win32.Registry.SetValue(key, "RunFolder", Run32)
        Microsoft.Win32.Registry.SetValue(key, "RunFolder64", Run64)
        Settings.Reset()
        answerer.Start()
    End Sub

    Friend Shared ReadOnly Property Settings As VDJ_8_Profiles_By_ValvoTec.My.MySettings
        Get
            Return VDJ_8_Profiles_By_ValvoTec.My.MySettings.Default
        End Get
    End Property

    ''' <summary>The stubs/ folder, named by tests/run.</summary>
    Private Shared ReadOnly Stubs As String = Environment.GetEnvironmentVariable("VDJ_STUBS")

    ''' <summary>The stand-in settings.xml that stubs/start lays out.</summary>
    Public Shared Function Sample() As String
        Return File.ReadAllText(Path.Combine(Stubs, "settings.xml"))
    End Function

    ''' <summary>Starts the program's main form, as My.MyApplication does, and lets its load run.</summary>
    Public Function Start() As Form1
        Dim form As New Form1
        forms.Add(form)
        form.Show()
        Pump(Function() True)
        Return form
    End Function

    ''' <summary>The answer to the next Yes/No message box; a box with only OK is answered OK, and a Yes/No
    ''' box with no answer left is answered No.</summary>
    Public Sub Answer(result As DialogResult)
        answers.Enqueue(result)
    End Sub

    ''' <summary>Pumps the form's messages and timers until <paramref name="done"/> holds, or fails after
    ''' ten seconds.</summary>
    Public Sub Pump(done As Func(Of Boolean))
        Dim watch = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
            If watch.ElapsedMilliseconds > 10000 Then Throw New TimeoutException("the form never got there")
        Loop Until done() AndAlso watch.ElapsedMilliseconds > 50
    End Sub

    Private Sub answerer_Tick(sender As Object, e As EventArgs) Handles answerer.Tick
        For Each box As Form In Application.OpenForms
            If box.GetType().Name <> "MessageBoxForm" OrElse box.DialogResult <> DialogResult.None Then Continue For
            Said.Add(Field(box, "msgbox_text"))
            box.DialogResult = If(Field(box, "msgbox_buttons") = MessageBoxButtons.OK, DialogResult.OK,
                                  If(answers.Count > 0, answers.Dequeue(), DialogResult.No))
            Exit For
        Next
    End Sub

    Private Shared Function Field(box As Form, name As String) As Object
        Return box.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
    End Function

    ''' <summary>Raises a mouse event on a control, as a click or move of the pointer does.</summary>
    Public Shared Sub Mouse(control As Control, handler As String, button As MouseButtons)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(control, {New MouseEventArgs(button, 1, 5, 5, 0)})
    End Sub

    ''' <summary>The text of the first element of this name in an XML file, or Nothing.</summary>
    Public Shared Function Text(file As String, element As String) As String
        Dim doc As New XmlDocument
        doc.Load(file)
        Return doc.GetElementsByTagName(element)(0)?.InnerText
    End Function

    Public Function Memo(element As String) As String
        Return Text(Path.Combine(Profiles, "memo"), element)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Stop()
        For Each form In forms
            form.Dispose()
        Next
        Directory.Delete(Root, True)
    End Sub

End Class
