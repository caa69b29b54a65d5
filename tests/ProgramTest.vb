Imports System.Reflection
Imports wws_batch

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's main form as My.MyApplication does: the default Form1 instance, shown, with
''' the licence dialog answered by Start (demo mode; no licence file exists). Every modal dialog that
''' opens meanwhile is recorded as "caption: text" and answered by OnDialog, or by the next of
''' Answers, or by OK.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "wwsbatch-" & Guid.NewGuid().ToString("N"))
    Protected ReadOnly Dialogs As New List(Of String)
    Protected ReadOnly Answers As New Queue(Of DialogResult)
    Protected OnDialog As Func(Of Form, DialogResult)
    Private ReadOnly Answered As New List(Of Form)
    Private ReadOnly DialogTimer As New Timer With {.Interval = 50}

    Protected Sub New()
        Directory.CreateDirectory(Dir)
        AddHandler DialogTimer.Tick, AddressOf AnswerDialogs
        DialogTimer.Start()
    End Sub

    ''' <summary>
    ''' The configuration file named by the process's first argument, which Form1_Load reads.
    ''' </summary>
    Protected Shared ReadOnly Property FirstArgumentFile As String
        Get
            Return Environment.GetCommandLineArgs()(1)
        End Get
    End Property

    Protected Function StartForm1() As Form1
        Global.wws_batch.My.MyProject.Forms.Form1 = Nothing
        Form1.OpenMode = Form1.OpenNoDatabase
        Dim f As Form1 = Global.wws_batch.My.MyProject.Forms.Form1
        f.Show()
        Pump(Function() f.RadioButton_US.Checked)
        Form1.gb_FileConfigName = Path.Combine(Dir, "wws_batch.ini")
        Return f
    End Function

    Protected Shared Sub Pump(ByVal done As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(20)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.True(done(), "the program did not get there in time")
    End Sub

    ''' <summary>
    ''' Raises a control's event as Windows Forms does, through its protected On method.
    ''' </summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal onMethod As String, Optional ByVal args As EventArgs = Nothing)
        target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, New Object() {If(args, EventArgs.Empty)})
    End Sub

    Protected Function WriteFile(ByVal name As String, ByVal ParamArray lines() As String) As String
        Dim fileName As String = Path.Combine(Dir, name)
        File.WriteAllLines(fileName, lines)
        Return fileName
    End Function

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each dlg As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not dlg.Modal OrElse Answered.Contains(dlg) Then Continue For
            ' Mono's forms mark when Shown was raised, that is when Load is done and the form shows.
            Dim shown As FieldInfo = GetType(Form).GetField("shown_raised", BindingFlags.Instance Or BindingFlags.NonPublic)
            If shown IsNot Nothing AndAlso Not CBool(shown.GetValue(dlg)) Then Continue For
            Answered.Add(dlg)
            Dim message As FieldInfo = dlg.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Dialogs.Add(dlg.Text & ": " & If(message Is Nothing, "", CStr(message.GetValue(dlg))))
            Dim answer As DialogResult = DialogResult.OK
            If OnDialog IsNot Nothing Then
                answer = OnDialog(dlg)
            ElseIf Answers.Count > 0 Then
                answer = Answers.Dequeue()
            End If
            If answer <> DialogResult.None Then dlg.DialogResult = answer
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.wws_batch.My.MyProject.Forms.Form1 = Nothing
        DialogTimer.Dispose()
        Directory.Delete(Dir, True)
    End Sub
End Class
