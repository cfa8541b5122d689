'Test helpers: each test runs in a scratch folder that holds a copy of the shipped data, and drives
'the program's own forms.
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Dir As String
    Private ReadOnly before As String = Directory.GetCurrentDirectory()
    Protected Shared ReadOnly Sjis As System.Text.Encoding = System.Text.Encoding.GetEncoding("SHIFT_JIS")

    Protected Sub New()
        Dir = Path.Combine(Path.GetTempPath(), "hoken-" & Guid.NewGuid().ToString("N"))
        Dim shipped As String = AppDomain.CurrentDomain.BaseDirectory
        For Each d In {"hkndata", "hkndata/kjndata", "maindata"}
            Directory.CreateDirectory(Path.Combine(Dir, d))
            For Each f In Directory.GetFiles(Path.Combine(shipped, d))
                File.Copy(f, Path.Combine(Dir, d, Path.GetFileName(f)))
            Next
        Next
        Directory.SetCurrentDirectory(Dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Directory.SetCurrentDirectory(before)
        Directory.Delete(Dir, True)
    End Sub

    ''' <summary>Form1 as the program starts it: the default instance, shown.</summary>
    Protected Shared Function Start() As TheHoken.Form1
        Dim f = TheHoken.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    ''' <summary>Raises a control's event the way a user's action does, e.g. Fire(label, "Click").</summary>
    Protected Shared Sub Fire(ByVal target As Object, ByVal name As String, Optional ByVal e As EventArgs = Nothing)
        target.GetType().GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, New Type() {If(e, EventArgs.Empty).GetType()}, Nothing) _
            .Invoke(target, New Object() {If(e, EventArgs.Empty)})
    End Sub

    Protected Shared Sub Klik(ByVal ParamArray targets() As Object)
        For Each t In targets
            Fire(t, "Click")
        Next
    End Sub

    Protected Shared Sub MouseDown(ByVal target As Control)
        Fire(target, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

    ''' <summary>
    ''' Form3's steps 0 and 1: sets the count on the spinner as a user does (the number, then a
    ''' click on it), then types the names into the boxes prefix1, prefix2, and so on.
    ''' </summary>
    Protected Shared Sub Boxes(ByVal f3 As TheHoken.Form3, ByVal prefix As String, ByVal ParamArray names() As String)
        f3.Cngnsu.Value = names.Length
        MouseDown(f3.Cngnsu)
        For i = 0 To names.Length - 1
            f3.Controls.Find(prefix & (i + 1), True)(0).Text = names(i)
        Next
    End Sub

    ''' <summary>
    ''' Runs open, which shows modal forms one after another (a MessageBox is one too); each step
    ''' drives the next of them, which is closed after it unless the step answered it. A step may
    ''' call Modal again for a dialog that its form opens: the newest form is driven first.
    ''' </summary>
    Protected Shared Sub Modal(ByVal open As Action, ByVal ParamArray steps() As Action(Of Form))
        Dim err As Exception = Nothing
        Dim done As New List(Of Form)
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                If done.Count = steps.Length Then Return
                                Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(o) o.Visible AndAlso Not TypeOf o Is TheHoken.Form1 AndAlso Not done.Contains(o))
                                If f Is Nothing Then Return
                                done.Add(f)
                                Try
                                    steps(done.Count - 1)(f)
                                Catch ex As Exception
                                    err = If(err, ex)
                                End Try
                                If Not f.IsDisposed AndAlso f.DialogResult = DialogResult.None Then f.Close()
                            End Sub
        tm.Start()
        open()
        tm.Dispose()
        If err IsNot Nothing Then Throw New Exception("in a dialog", err)
        Assert.Equal(steps.Length, done.Count)
    End Sub

    Protected Shared Sub Ok(ByVal box As Form)
        box.DialogResult = DialogResult.OK
    End Sub

    Protected Function Lines(ByVal name As String) As String()
        Return File.ReadAllLines(Path.Combine(Dir, "hkndata", name), Sjis)
    End Function

    Protected Sub Write(ByVal name As String, ByVal ParamArray text() As String)
        File.WriteAllLines(Path.Combine(Dir, "hkndata", name), text, Sjis)
    End Sub

    ''' <summary>A set-up school in Form3's layout: 1年 with classes A and B, 2年 with class 1.</summary>
    Protected Sub SetUp()
        Write("gakdata.csv", "1年,2年,nul,nul,nul,nul", "2,1,0,0,0,0")
        Write("cndata.csv", "1,A,B" & String.Concat(Enumerable.Repeat(", ", 18)), "2,1" & String.Concat(Enumerable.Repeat(", ", 19)))
        Write("namedata1.csv", {"No,A,B", "1,山田,川口", "2,田中,森"}.Concat(Enumerable.Range(3, 58).Select(Function(r) r & ", , ")).ToArray())
        Write("namedata2.csv", {"No,1", "1,石井"}.Concat(Enumerable.Range(2, 59).Select(Function(r) r & ", ")).ToArray())
        Write("ksudata1.csv", {"No,A,B"}.Concat(Enumerable.Range(1, 60).Select(Function(r) r & ",0,0")).ToArray())
        Write("ksudata2.csv", {"No,1"}.Concat(Enumerable.Range(1, 60).Select(Function(r) r & ",0")).ToArray())
    End Sub

    Protected Shared Function Items(ByVal l As ListBox) As String()
        Return l.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
    End Function

    ''' <summary>The total row (合計) of Form2's month table, by column header.</summary>
    Protected Shared Function Total(ByVal f2 As TheHoken.Form2, ByVal header As String) As String
        Dim col = f2.DataGridView1.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = header)
        Return CStr(f2.DataGridView1.Rows(12).Cells(col.Index).Value)
    End Function
End Class
