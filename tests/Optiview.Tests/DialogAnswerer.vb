Imports System.Reflection

''' <summary>
''' Answers the modal dialogs that the code under test opens, as a person would. Made on the UI thread, its
''' WinForms timer looks through the open forms; each new modal one goes to the first rule whose test fits it,
''' and what was answered is kept in <see cref="Answered"/>. A modal form that no rule fits is closed after
''' <see cref="Patience"/>, so that the test fails instead of waiting for ever.
''' Under Mono a SaveFileDialog is a managed form (CommonDialog+DialogForm, titled "Save As", with a "File name:"
''' label beside its name ComboBox and a "Save" button) and MsgBox/MessageBox is MessageBox+MessageBoxForm (one
''' Button per answer, the message drawn from its msgbox_text field).
''' </summary>
Public NotInheritable Class DialogAnswerer
    Implements IDisposable

    Private ReadOnly rules As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private ReadOnly handled As New HashSet(Of Form)
    Private ReadOnly unmatchedSince As New Dictionary(Of Form, Date)
    Private WithEvents Poll As New Timer With {.Interval = 100}

    ''' <summary>Each dialog answered, in order, as <see cref="Describe"/> tells it.</summary>
    Public ReadOnly Property Answered As New List(Of String)
    Public Property Patience As TimeSpan = TimeSpan.FromSeconds(10)

    Public Sub New()
        Poll.Start()
    End Sub

    ''' <summary>Adds a rule: a dialog that fits <paramref name="match"/> gets <paramref name="action"/>.</summary>
    Public Function Answer(match As Func(Of Form, Boolean), action As Action(Of Form)) As DialogAnswerer
        rules.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(match, action))
        Return Me
    End Function

    Private Sub Poll_Tick(sender As Object, e As EventArgs) Handles Poll.Tick
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse Not f.Modal OrElse handled.Contains(f) Then Continue For
            Dim rule = rules.FirstOrDefault(Function(r) r.Key(f))
            If rule.Value Is Nothing Then
                If Not unmatchedSince.ContainsKey(f) Then unmatchedSince(f) = Date.Now
                If Date.Now - unmatchedSince(f) > Patience Then
                    handled.Add(f)
                    Answered.Add("Unanswered " & Describe(f))
                    f.Close()
                End If
                Continue For
            End If
            handled.Add(f)
            Answered.Add(Describe(f))
            ' Answered after this tick returns, so a dialog that the answer opens gets its own tick.
            Dim act = rule.Value
            f.BeginInvoke(Sub() act(f))
        Next
    End Sub

    ''' <summary>The title, and for a message box ": " and its message.</summary>
    Public Shared Function Describe(f As Form) As String
        Dim message = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If message Is Nothing Then Return f.Text
        Return f.Text & ": " & CStr(message.GetValue(f))
    End Function

    Public Shared Function IsMessageBox(f As Form) As Boolean
        Return f.GetType().FullName = "System.Windows.Forms.MessageBox+MessageBoxForm"
    End Function

    Public Shared Function IsSaveFileDialog(f As Form) As Boolean
        Return f.GetType().FullName = "System.Windows.Forms.CommonDialog+DialogForm" AndAlso FindButton(f, "Save") IsNot Nothing
    End Function

    Public Shared Function FindButton(parent As Control, text As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Visible AndAlso c.Text.Replace("&", "") = text Then Return DirectCast(c, Button)
            Dim inner = FindButton(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Clicks the button whose text is <paramref name="text"/> ("OK", "Yes", ...).</summary>
    Public Shared Function Click(text As String) As Action(Of Form)
        Return Sub(f)
                   Dim b = FindButton(f, text)
                   If b Is Nothing Then Throw New InvalidOperationException("No button " & text & " on " & f.Text)
                   b.PerformClick()
               End Sub
    End Function

    ''' <summary>Types <paramref name="fileName"/> into a file dialog's "File name:" box and clicks "Save".</summary>
    Public Shared Function SaveAs(fileName As String) As Action(Of Form)
        Return Sub(f)
                   Dim label = f.Controls.OfType(Of Label).First(Function(l) l.Text = "File name:")
                   Dim box = f.Controls.OfType(Of ComboBox).OrderBy(Function(c) Math.Abs(c.Top - label.Top)).First()
                   box.Text = fileName
                   Click("Save")(f)
               End Sub
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Poll.Dispose()
    End Sub

End Class
