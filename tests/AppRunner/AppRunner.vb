' Test helper: runs a program's entry point in this process while Dialogs answers its dialogs; every message box's
' text is printed as "MSGBOX: <text>" so that a test reading the output sees what the program said before it ended.
Imports System.Reflection

Module AppRunner
    <STAThread>
    Sub Main(ByVal Args() As String)
        Dim Program = Assembly.LoadFrom(IO.Path.GetFullPath(Args(0)))
        Dim D As New Dialogs()
        For Each A In Args.Skip(1)
            Dim Answer As DialogResult
            If [Enum].TryParse(A, Answer) Then D.Answers.Enqueue(Answer) Else D.Files.Enqueue(A)
        Next
        AddHandler D.Shown, Sub(Text) Console.WriteLine("MSGBOX: " & Text.Replace(vbCr, " ").Replace(vbLf, " "))
        Program.EntryPoint.Invoke(Nothing, If(Program.EntryPoint.GetParameters().Length = 0, Nothing, New Object() {New String() {}}))
        Console.WriteLine("EXIT")
    End Sub
End Module
