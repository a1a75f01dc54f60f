Imports System.Reflection

''' <summary>
''' Answers the modal dialogs that a job opens. A test names the dialog it expects and how to
''' answer it before it starts the job; a timer on the UI thread answers each one as it shows,
''' by the first expectation that fits it. What the message boxes said is kept in Messages.
''' </summary>
Friend Module Modal
    Private ReadOnly pending As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private WithEvents poll As Timer
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>Answers the next open form of type T (not of a type derived from it) with reply.</summary>
    Public Sub Expect(Of T As Form)(ByVal reply As Action(Of T))
        Expect(Function(f) f.GetType() Is GetType(T), Sub(f) reply(CType(f, T)))
    End Sub

    ''' <summary>Answers the next message box with OK (or Yes), keeping its text in Messages.</summary>
    Public Sub ExpectMessage()
        Expect(Function(f) f.GetType().Name = "MessageBoxForm", Sub(f)
                                                                    Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                                                    f.AcceptButton.PerformClick()
                                                                End Sub)
    End Sub

    ''' <summary>Answers the next common dialog (a folder or file dialog) with OK, as set beforehand.</summary>
    Public Sub ExpectDialogOk()
        Expect(Function(f) f.GetType().Name = "DialogForm", Sub(f) f.AcceptButton.PerformClick())
    End Sub

    Public Sub Expect(ByVal match As Func(Of Form, Boolean), ByVal reply As Action(Of Form))
        pending.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(match, reply))
        If poll Is Nothing Then
            poll = New Timer()
            poll.Interval = 50
        End If
        poll.Start()
    End Sub

    Private Sub poll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles poll.Tick
        If pending.Count = 0 Then
            poll.Stop()
            Return
        End If
        For Each f As Form In Application.OpenForms
            For k As Integer = 0 To pending.Count - 1
                If f.Visible AndAlso pending(k).Key(f) Then
                    Dim reply As Action(Of Form) = pending(k).Value
                    pending.RemoveAt(k)
                    reply(f)
                    Return
                End If
            Next
        Next
    End Sub
End Module
