''' <summary>
''' Runs every Public Shared Sub of the classes whose names end in "Tests" on the UI thread, with
''' a timer that answers the program's modal dialogs, and ends with "N passed, N failed".
''' </summary>
Public Module Runner
    Private passed As Integer
    Private failed As Integer
    ''' <summary>Exceptions that reached the message loop (Application.ThreadException) while the test ran; any fails it.</summary>
    Public ReadOnly Thrown As New List(Of Exception)

    <STAThread()>
    Public Function Main(args As String()) As Integer
        Dim filter As String = If(args.Length > 0, args(0), "")
        Dialogs.Start()
        AddHandler Application.ThreadException, AddressOf Count
        For Each t In GetType(Runner).Assembly.GetTypes().Where(Function(x) x.Name.EndsWith("Tests")).OrderBy(Function(x) x.Name)
            For Each m In t.GetMethods(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.DeclaredOnly)
                Dim name As String = t.Name & "." & m.Name
                If m.GetParameters().Length > 0 OrElse Not name.Contains(filter) Then Continue For
                Dialogs.Reset()
                Thrown.Clear()
                Try
                    m.Invoke(Nothing, Nothing)
                    If Thrown.Count > 0 Then Throw New Exception("reached the message loop: " & Thrown(0).ToString())
                    passed += 1
                    Console.WriteLine("PASS " & name)
                Catch ex As Exception
                    failed += 1
                    Dim inner As Exception = If(ex.InnerException, ex)
                    Console.WriteLine("FAIL " & name & ": " & inner.Message)
                    Console.WriteLine(inner.StackTrace)
                    If Dialogs.Seen.Count > 0 Then Console.WriteLine("  dialogs: " & String.Join(" | ", Dialogs.Seen))
                End Try
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function

    ''' <summary>
    ''' Mono's message loop (and Form's Load) hands an escaping exception here. It is kept for the
    ''' check after the test and thrown on, so a loop that meets it again and again (a disposed
    ''' form's paint) ends instead of hanging; a Catch in the program may swallow that throw.
    ''' </summary>
    Public Sub Count(sender As Object, e As Threading.ThreadExceptionEventArgs)
        Thrown.Add(e.Exception)
        Throw New Exception("reached the message loop: " & e.Exception.ToString())
    End Sub

    Public Sub Check(condition As Boolean, message As String)
        If Not condition Then Throw New Exception(message)
    End Sub

    Public Sub Same(expected As Object, actual As Object, what As String)
        If Not Object.Equals(expected, actual) Then Throw New Exception(what & ": expected <" & Convert.ToString(expected) & "> but was <" & Convert.ToString(actual) & ">")
    End Sub
End Module

''' <summary>
''' Answers every modal dialog the program opens (MessageBox and ShowDialog forms) so no run
''' hangs: it records the dialog's caption and text (a ThreadExceptionDialog's exception), then
''' closes it with the next queued answer (OK when none is queued, a file dialog's Save/Open); an
''' input box first gets the next queued text.
''' </summary>
Public Module Dialogs
    Public ReadOnly Seen As New List(Of String)
    Public ReadOnly Answers As New Queue(Of DialogResult)
    Public ReadOnly Inputs As New Queue(Of String)
    Private WithEvents timer As New Timer With {.Interval = 50}

    Public Sub Start()
        timer.Start()
    End Sub

    Public Sub Reset()
        Seen.Clear()
        Answers.Clear()
        Inputs.Clear()
    End Sub

    Public Function SeenText(part As String) As Boolean
        Return Seen.Any(Function(s) s.Contains(part))
    End Function

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            Dim text As String = f.Text
            Dim field = f.GetType().GetField(If(TypeOf f Is ThreadExceptionDialog, "e", "msgbox_text"), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If field IsNot Nothing Then text &= ": " & Convert.ToString(field.GetValue(f))
            Seen.Add(text)
            ' Mono draws a file dialog as a form, which raises FileOk only from its Save/Open button.
            If f.GetType().DeclaringType Is GetType(CommonDialog) AndAlso Answers.Count = 0 Then f.AcceptButton.PerformClick() : Continue For
            Dim box = f.Controls.OfType(Of TextBox)().FirstOrDefault()
            If box IsNot Nothing AndAlso Inputs.Count > 0 Then box.Text = Inputs.Dequeue()
            f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            ' A message box with only an OK button gives OK, whatever was queued.
            Dim buttons = f.GetType().GetField("msgbox_buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If buttons IsNot Nothing AndAlso CType(buttons.GetValue(f), MessageBoxButtons) = MessageBoxButtons.OK Then f.DialogResult = DialogResult.OK
            If f.Visible Then f.Close()
        Next
    End Sub

    ''' <summary>Pumps the message loop for a while so timers and dialogs get their turn.</summary>
    Public Sub Pump(Optional ms As Integer = 200)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Module
