Imports System.Reflection

' The game keeps its state in shared modules, so its tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the game's forms the way a player does: handlers are called by name, and the message
''' boxes the game raises are answered so a test never waits on one.
''' </summary>
Public Module TestHelpers
    Private WithEvents answerTimer As Timer
    ''' <summary>The texts of the message boxes answered since the last call of AnswerMessageBoxes.</summary>
    Public MessagesShown As New List(Of String)

    ''' <summary>Calls a form's own (private) member by name, e.g. a click handler.</summary>
    Public Function CallMember(ByVal target As Object, ByVal name As String, ByVal ParamArray args As Object()) As Object
        Dim method As MethodInfo = target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Try
            Return method.Invoke(target, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>Calls a click-style handler (sender, EventArgs.Empty).</summary>
    Public Sub Click(ByVal target As Object, ByVal handler As String)
        CallMember(target, handler, target, EventArgs.Empty)
    End Sub

    ''' <summary>From now on every message box is answered (OK / the default button) as soon as it opens.</summary>
    Public Sub AnswerMessageBoxes()
        MessagesShown.Clear()
        If answerTimer Is Nothing Then
            answerTimer = New Timer With {.Interval = 50}
            answerTimer.Start()
        End If
    End Sub

    Private Sub answerTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles answerTimer.Tick
        For Each openForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If openForm.GetType().Name = "MessageBoxForm" Then
                MessagesShown.Add(CStr(openForm.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(openForm)))
                openForm.DialogResult = DialogResult.OK
                openForm.Close()
            End If
        Next
    End Sub
End Module
