' Test helper: answers the modal dialogs a program opens while a test drives it. Each message box's text is kept in
' Messages and the box is closed with the next queued answer (OK / Yes when none is queued); a file dialog gets the
' next queued path typed in and confirmed; a form of the program's own is handed to the first handler that takes it.
Imports System.Reflection

Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Answers As New Queue(Of DialogResult)
    Public ReadOnly Files As New Queue(Of String)
    Public ReadOnly Handlers As New List(Of Func(Of Form, Boolean))
    Public Event Shown(ByVal Text As String)
    Private WithEvents Clock As New Timer With {.Interval = 150}
    Private Done As Boolean
    Private Seen As Form

    Public Sub New()
        Clock.Start()
    End Sub

    ' Handles the first open form of type T with Action (which must close it or leave it open on purpose).
    Public Sub OnForm(Of T As Form)(ByVal Action As Action(Of T))
        Handlers.Add(Function(f)
                         If TypeOf f IsNot T Then Return False
                         Action(DirectCast(f, T))
                         Return True
                     End Function)
    End Sub

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        ' A timer stopped from another thread than its own keeps ticking on its own: it stops itself here.
        If Done Then
            Clock.Stop()
            Exit Sub
        End If
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse f.IsDisposed Then Continue For
            Dim Name = f.GetType().FullName
            If Name = "System.Windows.Forms.MessageBox+MessageBoxForm" Then
                Dim Text = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                Messages.Add(Text)
                RaiseEvent Shown(Text)
                Dim Answer = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.None)
                If Answer = DialogResult.None Then Answer = If(f.Controls.OfType(Of Button).Any(Function(b) b.Text = "Yes"), DialogResult.Yes, DialogResult.OK)
                f.DialogResult = Answer
            ElseIf Name = "System.Windows.Forms.CommonDialog+DialogForm" Then
                ' The file dialog is answered on the tick after the one that first sees it, once it has settled.
                If Files.Count = 0 OrElse Seen IsNot f Then
                    Seen = f
                    Continue For
                End If
                Seen = Nothing
                Dim Path = Files.Dequeue()
                Dim Box = f.Controls.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown AndAlso Not c.Text.Contains("("))
                Box.Text = Path
                f.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
            Else
                For Each H In Handlers.ToList()
                    If H(f) Then
                        Handlers.Remove(H)
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    ' Runs the message loop until Done gives True or Seconds pass; returns Done's last answer.
    Public Shared Function Pump(ByVal Done As Func(Of Boolean), Optional ByVal Seconds As Double = 20) As Boolean
        Dim Until = Now.AddSeconds(Seconds)
        Do
            Application.DoEvents()
            If Done() Then Return True
            Threading.Thread.Sleep(20)
        Loop While Now < Until
        Return Done()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Done = True
        Clock.Stop()
        Clock.Dispose()
    End Sub
End Class
