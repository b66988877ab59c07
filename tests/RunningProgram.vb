Imports System.Reflection
Imports System.Threading

' The program's windows are found among the open forms: one program runs at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' CyreVik started by its own start (My.Application's Main) on a thread of its own, and its main
''' window driven from the test the way a user drives it: by clicks, and by answering the windows
''' that a click opens.
''' </summary>
Public NotInheritable Class RunningProgram
    Implements IDisposable

    Public ReadOnly Window As CyreVik.Form1
    Private ReadOnly uiThread As Thread

    Public Sub New()
        uiThread = New Thread(Sub() GetType(CyreVik.Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        Window = WaitFor(Function() Application.OpenForms.OfType(Of CyreVik.Form1)().FirstOrDefault(Function(f) f.Visible))
    End Sub

    Public Shared Function WaitFor(Of T)(ByVal found As Func(Of T)) As T
        Dim until As Date = Date.Now.AddSeconds(20)
        Do
            Dim value As T = found()
            If value IsNot Nothing AndAlso Not value.Equals(False) Then Return value
            If Date.Now > until Then Throw New TimeoutException()
            Thread.Sleep(50)
        Loop
    End Function

    Public Sub Run(ByVal action As Action)
        Window.Invoke(action)
    End Sub

    ''' <summary>Clicks a control; each window the click opens is handed to answer, or closed. Returns their titles, or a message box's text.</summary>
    Public Function Click(ByVal control As Control, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim opened As New List(Of String)
        Dim onClick As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim clicking As IAsyncResult = Window.BeginInvoke(New Action(Sub() onClick.Invoke(control, New Object() {EventArgs.Empty})))
        Do Until clicking.IsCompleted
            Dim other As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot Window AndAlso f.Visible)
            If other IsNot Nothing Then
                ' Mono's message box keeps its text in this field.
                Dim message As FieldInfo = other.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                opened.Add(CStr(other.Invoke(New Func(Of String)(Function() If(message Is Nothing, other.Text, CStr(message.GetValue(other)))))))
                If answer Is Nothing Then other.Invoke(New Action(AddressOf other.Close)) Else other.Invoke(answer, other)
                WaitFor(Function() Not other.Visible OrElse other.IsDisposed)
            End If
            Thread.Sleep(50)
        Loop
        Window.EndInvoke(clicking)
        Return opened
    End Function

    Public Function Ended() As Boolean
        Return uiThread.Join(TimeSpan.FromSeconds(20))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Window.IsDisposed Then Window.BeginInvoke(New Action(AddressOf Window.Close))
        Ended()
    End Sub
End Class
