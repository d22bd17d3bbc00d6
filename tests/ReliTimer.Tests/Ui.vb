Imports System.Reflection

' The forms share one display and the program's default instances, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own forms as a user would: raises the controls' own events and answers the
''' modal boxes that a step opens. Each test ends with every default instance disposed and no skin
''' file, so the next one starts the program afresh.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Protected Const SkinFile As String = "C:\Program Files\ReliTimer\Skins\skin.txt"
    Private Const Members As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    ''' <summary>Raises an event through the object's own On... method, as a click or a tick would.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String)
        target.GetType().GetMethod(method, Members, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    Protected Shared Sub Click(ByVal target As Control)
        Raise(target, "OnClick")
    End Sub

    Protected Shared Sub Tick(ByVal timer As Timer, Optional ByVal times As Integer = 1)
        For i = 1 To times
            Raise(timer, "OnTick")
        Next
    End Sub

    ''' <summary>
    ''' Runs a step and answers each modal box it opens: a file dialog picks the given file, a message
    ''' box is answered OK once ready says so. Returns the texts of the message boxes.
    ''' </summary>
    Protected Shared Function Answering(ByVal stepToRun As Action, Optional ByVal pick As String = Nothing, Optional ByVal ready As Func(Of Boolean) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim giveUp = Date.Now.AddSeconds(10)
        Using answerer As New Timer With {.Interval = 100}
            AddHandler answerer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                        Dim open = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Open")
                        If open IsNot Nothing Then
                            box.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = pick
                            open.PerformClick()
                        ElseIf ready Is Nothing OrElse ready() OrElse Date.Now > giveUp Then
                            ' Mono's message box keeps its text in msgbox_text.
                            texts.Add(CStr(box.GetType().GetField("msgbox_text", Members).GetValue(box)))
                            box.DialogResult = DialogResult.OK
                        End If
                    Next
                End Sub
            answerer.Start()
            stepToRun()
        End Using
        Return texts
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each defaultInstance In App.Forms.GetType().GetProperties()
            defaultInstance.SetValue(App.Forms, Nothing)
        Next
        ' Takes what the windows left queued, such as Quit's end of the program, before the next test.
        Application.DoEvents()
        IO.File.Delete(SkinFile)
    End Sub

End Class
