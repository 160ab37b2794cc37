Imports System.Reflection

''' <summary>
''' Answers the program's message boxes under Mono: a WinForms Timer, ticking inside the modal loop
''' of MsgBox/MessageBox.Show, finds Mono's MessageBoxForm, records its caption and text, and presses
''' the button the test queued (the first button when none is queued). Other modal forms the test
''' names are handed to its action (fill the fields, click OK) the same way.
''' </summary>
Public Class MsgBoxAnswerer
    Implements IDisposable

    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly answers As New Queue(Of MsgBoxResult)
    Private ReadOnly dialogs As New Dictionary(Of String, Action(Of Form))
    Private WithEvents tmr As New Timer With {.Interval = 30}
    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Public Sub New(ParamArray answer() As MsgBoxResult)
        For Each a In answer
            answers.Enqueue(a)
        Next
        tmr.Start()
    End Sub

    ''' <summary>When a modal form of this type name shows, run the action on it.</summary>
    Public Sub OnDialog(formName As String, action As Action(Of Form))
        dialogs(formName) = action
    End Sub

    Public Function Texts() As String
        Return String.Join(vbLf, Shown)
    End Function

    Private Sub tmr_Tick(sender As Object, e As EventArgs) Handles tmr.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Dim buttons = CType(f.GetType().GetField("buttons", Flags).GetValue(f), Button())
                If buttons Is Nothing OrElse buttons(0) Is Nothing Then Continue For
                Dim want = If(answers.Count > 0, answers.Dequeue().ToString(), buttons(0).Text.Replace("&", ""))
                Shown.Add(f.Text & ": " & CStr(f.GetType().GetField("msgbox_text", Flags).GetValue(f)))
                Dim b = buttons.FirstOrDefault(Function(x) x IsNot Nothing AndAlso x.Text.Replace("&", "") = want)
                If b Is Nothing Then
                    Shown.Add("(no " & want & " button)")
                    b = buttons(0)
                End If
                b.PerformClick()
            ElseIf f.Modal AndAlso dialogs.ContainsKey(f.Name) Then
                Dim act = dialogs(f.Name)
                dialogs.Remove(f.Name)
                ' Posted, so that a message box the action raises is answered by a later tick.
                f.BeginInvoke(act, f)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmr.Stop()
        tmr.Dispose()
    End Sub
End Class
