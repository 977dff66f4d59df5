''' <summary>
''' Plays the user while a test runs the program's own dialogs. A timer on the test's thread looks
''' at the open forms whenever the program waits in ShowDialog or MessageBox.Show: it notes and
''' answers each message box and hands every other new form to the test's script. After the time
''' limit it closes whatever is open, so that no dialog can hang a test.
''' </summary>
Friend NotInheritable Class ScriptedUser
    Implements IDisposable

    ' The message boxes answered, as "caption: text".
    Public ReadOnly Messages As New List(Of String)
    ' How the message boxes are answered.
    Public MessageAnswer As DialogResult = DialogResult.OK

    Private WithEvents ticker As New Timer With {.Interval = 50}
    Private ReadOnly script As Action(Of Form)
    Private ReadOnly seen As New HashSet(Of Form)
    Private ReadOnly deadline As Date = Date.Now.AddSeconds(60)

    Public Sub New(Optional ByVal script As Action(Of Form) = Nothing)
        Me.script = script
        ' Forms that were open before, such as those a failed test left, are not this script's.
        seen.UnionWith(Application.OpenForms.Cast(Of Form))
        ticker.Start()
    End Sub

    Private Sub Look() Handles ticker.Tick
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToArray
            If Date.Now > deadline Then
                frm.Close()
            ElseIf frm.Visible AndAlso seen.Add(frm) Then
                If frm.GetType.Name = "MessageBoxForm" Then
                    ' Mono's message box keeps its text in this field.
                    Messages.Add(frm.Text & ": " & CStr(frm.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)))
                    frm.DialogResult = MessageAnswer
                ElseIf script IsNot Nothing Then
                    ' Run later from the message loop, so that the dialogs the script opens are
                    ' answered by further ticks.
                    frm.BeginInvoke(script, frm)
                End If
            End If
        Next
    End Sub

    ''' <summary>Types into a box of the case detail as a user does: the binding takes the text
    ''' when the focus leaves the box.</summary>
    Public Shared Sub Type(ByVal frm As FrmKarty, ByVal box As TextBox, ByVal text As String)
        box.Focus()
        box.Text = text
        frm.BtnCan.Focus()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
    End Sub
End Class
