Imports RENTELIO.My

''' <summary>
''' Test helpers: the main window started as the program starts it, and the answering of modal
''' dialogs (message boxes and the program's own dialogs) so that no test blocks on one.
''' </summary>
Public Module Harness

    ''' <summary>Texts of the dialogs answered so far (caption, then each label's or message's text).</summary>
    Public Seen As New List(Of String)
    ''' <summary>Button captions to press, in order, on the next dialogs; empty means close.</summary>
    Public Answers As New Queue(Of String)
    ''' <summary>Run on the next dialog instead of pressing a button, when set.</summary>
    Public OnDialog As Action(Of Form)
    Private WithEvents closer As Timer
    Private ReadOnly opened As New Dictionary(Of Form, Date)
    Private started As Boolean

    ''' <summary>
    ''' The main window, loaded and shown as the program does on start-up (the tutorial counted as
    ''' already seen).
    ''' </summary>
    Public Function MainWindow() As results
        Watch()
        If Not started Then
            ' Load opens every file named on the command line; the test runner's own arguments
            ' are no bet files (Mono's runtime keeps the parsed list in a private field).
            GetType(ApplicationServices.ConsoleApplicationBase).GetField("arguments", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .SetValue(MyProject.Application, New List(Of String)().AsReadOnly())
            MySettings.Default.startnumber = 1
            MyProject.Forms.results.Show()
            Application.DoEvents()
            ' Mono's ToolStripTextBox lays its box out when it is finalized, which fails once the
            ' display is gone (at the unload of the test domain) and hangs the run; the window lives
            ' until then, so its text boxes need no finalizer.
            For Each strip In AllControls(MyProject.Forms.results).OfType(Of ToolStrip)()
                KeepHosts(strip.Items)
            Next
            started = True
            ' Mono's finalizers at unload lay out half-finalized tool strips and crash; dispose the open forms first.
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub(s, e) Application.OpenForms.Cast(Of Form)().ToList().ForEach(Sub(f) f.Dispose())
        End If
        Return MyProject.Forms.results
    End Function

    ''' <summary>A restart: the stored settings read again by a program whose plan lists start out empty.</summary>
    Public Sub Restart()
        Module1.custombackplans = New ArrayList : Module1.customlayplans = New ArrayList
        MySettings.Default.Reload()
        Module1.prime()
    End Sub

    ''' <summary>Starts answering dialogs; forgets what was seen before.</summary>
    Public Sub Watch()
        Seen.Clear()
        Answers.Clear()
        OnDialog = Nothing
        If closer Is Nothing Then
            closer = New Timer With {.Interval = 50}
            closer.Start()
        End If
    End Sub

    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList() ' the last opened: a dialog's own dialog first
            If f.Modal AndAlso f.Visible Then
                ' Mono's file dialog (a common dialog's form) lists its folder on a worker thread,
                ' which brings the process down if the dialog has gone when it reports back: give
                ' it time to finish.
                If f.GetType().Name = "DialogForm" Then
                    If Not opened.ContainsKey(f) Then opened(f) = Date.Now
                    If Date.Now - opened(f) < TimeSpan.FromMilliseconds(500) Then Exit For
                    opened.Remove(f)
                End If
                ' Mono's message box draws its text itself and keeps it in a private field.
                Dim message As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Dim texts = AllControls(f).OfType(Of Label)().Select(Function(l) l.Text).ToList()
                If message IsNot Nothing Then texts.Add(CStr(message.GetValue(f)))
                Seen.Add(f.Text & "|" & String.Join("|", texts))
                If OnDialog IsNot Nothing Then
                    Dim act As Action(Of Form) = OnDialog
                    OnDialog = Nothing
                    act(f)
                ElseIf Answers.Count > 0 Then
                    Dim caption As String = Answers.Dequeue()
                    Dim b As Button = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = caption)
                    If b IsNot Nothing Then b.PerformClick() Else f.Close()
                Else
                    f.Close()
                End If
                Exit For
            End If
        Next
    End Sub

    Private Sub KeepHosts(items As ToolStripItemCollection)
        For Each item As ToolStripItem In items
            If TypeOf item Is ToolStripControlHost Then GC.SuppressFinalize(item) : GC.SuppressFinalize(CType(item, ToolStripControlHost).Control)
            If TypeOf item Is ToolStripDropDownItem Then KeepHosts(CType(item, ToolStripDropDownItem).DropDownItems)
        Next
    End Sub

    ''' <summary>Every control of a form, nested ones included.</summary>
    Public Function AllControls(c As Control) As IEnumerable(Of Control)
        Dim all As New List(Of Control)
        For Each child As Control In c.Controls
            all.Add(child)
            all.AddRange(AllControls(child))
        Next
        Return all
    End Function

End Module
