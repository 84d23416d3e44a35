Imports System.Reflection

''' <summary>
''' Answers the program's message boxes, input boxes, file dialogs and its own modal forms while a
''' test runs, and keeps the text of every message box shown.
''' </summary>
Public NotInheritable Class Dialogs
    Public Shared ReadOnly Messages As New List(Of String)
    Private Shared ReadOnly Answers As New Queue(Of Object)
    <ThreadStatic> Private Shared clock As Timer

    ''' <summary>Clears messages and answers; starts answering on the calling (UI) thread.</summary>
    Public Shared Sub Start()
        Messages.Clear()
        Answers.Clear()
        If clock Is Nothing Then
            clock = New Timer With {.Interval = 50}
            AddHandler clock.Tick, AddressOf Tick
            clock.Start()
        End If
    End Sub

    ''' <summary>
    ''' Queues answers, one for each dialog in the order they appear: a DialogResult for a message
    ''' box, a String for an input box, a file dialog or the printer dialog (Nothing cancels it),
    ''' an Action(Of Form) for one of the program's modal forms. A message box without an answer
    ''' gets Yes.
    ''' </summary>
    Public Shared Sub Answer(ParamArray values As Object())
        For Each v In values
            Answers.Enqueue(v)
        Next
    End Sub

    Public Shared ReadOnly Property Last As String
        Get
            Return If(Messages.Count = 0, "", Messages(Messages.Count - 1))
        End Get
    End Property

    Private Shared Sub Tick(sender As Object, e As EventArgs)
        ' A form showing a message box is not ready for its answer yet (under Mono a form whose
        ' Load shows a message is already visible): its action waits for a later tick.
        Dim messageShown = Application.OpenForms.Cast(Of Form).Any(Function(x) x.Visible AndAlso x.GetType().FullName.EndsWith("MessageBoxForm"))
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal OrElse f.IsDisposed OrElse Not f.Visible Then Continue For
            Dim kind = f.GetType().FullName
            If kind.EndsWith("MessageBoxForm") Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                Dim a = If(Answers.Count > 0 AndAlso TypeOf Answers.Peek() Is DialogResult, Answers.Dequeue(), DialogResult.Yes)
                f.DialogResult = CType(a, DialogResult)
                f.Close()
            ElseIf kind.EndsWith("CommonDialog+DialogForm") Then
                Dim file = If(Answers.Count > 0, CStr(Answers.Dequeue()), Nothing)
                Dim buttons = f.Controls.OfType(Of Button)().ToList()
                If file Is Nothing Then
                    buttons.First(Function(b) b.Text = "Cancel").PerformClick()
                ElseIf f.Text = "Print" Then
                    ' The printer dialog: the answer names the printer to pick.
                    Dim printers = f.Controls.OfType(Of GroupBox)().SelectMany(Function(g) g.Controls.OfType(Of ComboBox)()).First()
                    printers.SelectedIndex = printers.FindStringExact(file)
                    buttons.First(Function(b) b.Text = "OK").PerformClick()
                Else
                    Dim names = f.Controls.OfType(Of ComboBox)().ToList()
                    names.First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                    buttons.First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                End If
            ElseIf kind = "System.Windows.Forms.Form" AndAlso f.Controls.OfType(Of TextBox)().Count = 1 Then
                Dim text = If(Answers.Count > 0, CStr(Answers.Dequeue()), Nothing)
                If text Is Nothing Then
                    f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick()
                Else
                    f.Controls.OfType(Of TextBox)().First().Text = text
                    f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                End If
            ElseIf Not messageShown AndAlso Answers.Count > 0 AndAlso TypeOf Answers.Peek() Is Action(Of Form) AndAlso Seen.Add(f) Then
                ' Mono does not run a timer's Tick again while it is running, so the dialogs the
                ' action opens (its messages, look-ups) are answered by a timer of their own.
                Dim inner As New Timer With {.Interval = 50}
                AddHandler inner.Tick, AddressOf Tick
                inner.Start()
                Try
                    CType(Answers.Dequeue(), Action(Of Form))(f)
                Finally
                    inner.Dispose()
                End Try
            ElseIf Not Seen.Contains(f) Then
                ' A modal form that nothing answers would hang the run: after 20 s it is named
                ' among the messages and closed, and the test goes on to fail.
                If Not Waiting.ContainsKey(f) Then
                    Waiting(f) = Date.Now
                ElseIf Date.Now - Waiting(f) > TimeSpan.FromSeconds(20) Then
                    Messages.Add("Unanswered dialog: " & kind & " " & f.Text)
                    Seen.Add(f)
                    f.Close()
                End If
            End If
        Next
    End Sub

    Private Shared ReadOnly Seen As New HashSet(Of Form)
    Private Shared ReadOnly Waiting As New Dictionary(Of Form, Date)
End Class
