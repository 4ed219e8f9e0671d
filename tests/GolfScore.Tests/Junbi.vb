Imports System.IO
Imports System.Text

''' <summary>
''' Test helpers: lays a sample data set into the program's data folder as a fresh start finds
''' it, and answers the modal dialogs (message boxes, file dialogs) that a job opens.
''' </summary>
Module Junbi
    Public ReadOnly Property F As GolfScore.My.MyProject.MyForms
        Get
            Return GolfScore.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The folder FileRead reads: ProgramFiles joined with "GolfScore".</summary>
    Public Function DataDir() As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "/GolfScore/")
    End Function

    ''' <summary>
    ''' Closes what an earlier test left open, empties the shared data as a new process has it, and
    ''' copies data/<paramref name="folder"/> (UTF-8) into the data folder in Shift_JIS.
    ''' </summary>
    Public Sub Data(ByVal folder As String)
        For Each fm As Form In Application.OpenForms.Cast(Of Form).ToList()
            fm.Dispose()
        Next
        Mati.Clear()
        Mita.Clear()
        Array.Clear(ccData, 0, ccData.Length)
        Array.Clear(ppData, 0, ppData.Length)
        Array.Clear(dData, 0, dData.Length)
        Array.Clear(allRitu, 0, allRitu.Length)
        allscore = 0 : allput = 0 : wossco = 0 : wosput = 0
        save = False
        Directory.CreateDirectory(DataDir())
        For Each fn As String In Directory.GetFiles(Sample(folder))
            File.WriteAllText(DataDir() & Path.GetFileName(fn), File.ReadAllText(fn, Encoding.UTF8), Encoding.GetEncoding("shift_jis"))
        Next
    End Sub

    ''' <summary>A path under the tests' data folder.</summary>
    Public Function Sample(ByVal name As String) As String
        Return Path.Combine(Path.GetDirectoryName(GetType(Junbi).Assembly.Location), "data", name)
    End Function

    ''' <summary>Reads a data file back as text.</summary>
    Public Function Yomu(ByVal name As String) As String
        Return File.ReadAllText(DataDir() & name, Encoding.GetEncoding("shift_jis"))
    End Function

    ''' <summary>A new empty folder for a test's own files.</summary>
    Public Function Folder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
    End Function

    ''' <summary>What each answered dialog showed (a message box's text, else its title).</summary>
    Public Mita As New List(Of String)
    Private Mati As New Queue(Of Action(Of Form))
    Private WithEvents Tokei As Timer

    ''' <summary>
    ''' Queues answers for the next modal dialogs, one each, in order: a message box is closed
    ''' with the given result.
    ''' </summary>
    Public Sub Kotae(ByVal ParamArray results As DialogResult())
        For Each r As DialogResult In results
            Dim kekka As DialogResult = r
            Sousa(Sub(fm) fm.DialogResult = kekka)
        Next
    End Sub

    ''' <summary>Queues an action to run on the next modal dialog that opens.</summary>
    Public Sub Sousa(ByVal action As Action(Of Form))
        Mati.Enqueue(action)
        If Tokei Is Nothing Then
            Tokei = New Timer With {.Interval = 50}
        End If
        Tokei.Start()
    End Sub

    Private Sub Tokei_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Tokei.Tick
        For Each fm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not fm.Modal OrElse Not fm.Visible Then Continue For
            ' A dialog is answered on the tick after the one that first sees it, once it is laid
            ' out, and again on later ticks while it stays open (a file dialog may still be busy).
            If TypeOf fm.Tag Is Action(Of Form) Then
                Kotaeru(fm, CType(fm.Tag, Action(Of Form)))
            ElseIf fm.Tag Is "seen" AndAlso Mati.Count > 0 Then
                Dim text = fm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Mita.Add(If(text Is Nothing, fm.Text, CStr(text.GetValue(fm))))
                fm.Tag = Mati.Dequeue()
                Kotaeru(fm, CType(fm.Tag, Action(Of Form)))
            ElseIf fm.Tag Is Nothing Then
                fm.Tag = "seen"
            End If
        Next
    End Sub

    Private Sub Kotaeru(ByVal fm As Form, ByVal action As Action(Of Form))
        Try
            action(fm)
        Catch ex As InvalidOperationException
            ' Not ready yet: tried again on the next tick.
        End Try
    End Sub

    ''' <summary>Sets the text of the controls prefix1, prefix2, ... of a form, in order.</summary>
    Public Sub Kakikomu(ByVal fm As Form, ByVal prefix As String, ByVal ParamArray values As Object())
        For i As Integer = 0 To values.Length - 1
            fm.Controls.Find(prefix & (i + 1), True)(0).Text = CStr(values(i))
        Next
    End Sub

    ''' <summary>Selects the main list's row whose id is <paramref name="id"/>.</summary>
    Public Sub Erabu(ByVal id As Integer)
        Dim g = F.frmMain.DataGridView1
        For r As Integer = 0 To g.Rows.Count - 1
            If CStr(g.Item(0, r).Value) = CStr(id) Then g.CurrentCell = g.Item(0, r)
        Next
    End Sub

    ''' <summary>Raises a control's KeyUp as a key released in it would.</summary>
    Public Sub KeyUp(ByVal c As Control, Optional ByVal key As Keys = Keys.D1)
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Queues the press of a file dialog's Save or Open button, for the file name preset.</summary>
    Public Sub FileKotae()
        Sousa(Sub(fm) fm.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick())
    End Sub
End Module
