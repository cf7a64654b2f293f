Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the programs' windows inside the tests: each test body on a thread of its own, with the
''' message boxes it raises answered and recorded.
''' </summary>
Module Ui

    Private ReadOnly work As New Concurrent.BlockingCollection(Of Action)()
    Private uiThread As Thread

    ''' <summary>
    ''' Runs body on the one STA thread that all the tests' windows live on (Mono posts the
    ''' WebClient's events to the first thread that made a control), closes the windows it left
    ''' open and rethrows its failure.
    ''' </summary>
    Sub Run(ByVal body As Action)
        If uiThread Is Nothing Then
            uiThread = New Thread(Sub()
                                      For Each item As Action In work.GetConsumingEnumerable()
                                          item()
                                      Next
                                  End Sub) With {.IsBackground = True}
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim finished As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                             f.Dispose()
                         Next
                         finished.Set()
                     End Try
                 End Sub)
        If Not finished.Wait(120000) Then Throw New TimeoutException("the test body did not end")
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>Pumps this thread's messages until done returns True or the time runs out.</summary>
    Function WaitFor(ByVal done As Func(Of Boolean), Optional ByVal milliseconds As Integer = 15000) As Boolean
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            If done() Then Return True
            Thread.Sleep(20)
        Loop While Now < until
        Return done()
    End Function

    Sub Pump(ByVal milliseconds As Integer)
        WaitFor(Function() False, milliseconds)
    End Sub

    ''' <summary>Calls a method of obj whatever its access, as the event that it handles would.</summary>
    Function CallPrivate(ByVal obj As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Dim m As MethodInfo = obj.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Try
            Return m.Invoke(obj, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    Function Mouse(ByVal button As MouseButtons) As MouseEventArgs
        Return New MouseEventArgs(button, 1, 0, 0, 0)
    End Function

    Function CellMouse(ByVal column As Integer, ByVal row As Integer, Optional ByVal button As MouseButtons = MouseButtons.Left) As DataGridViewCellMouseEventArgs
        Return New DataGridViewCellMouseEventArgs(column, row, 0, 0, Mouse(button))
    End Function

End Module

''' <summary>
''' Answers every message box that opens while it lives, on whichever thread it opened, and keeps
''' their texts in order.
''' </summary>
Class MessageBoxes
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Public Answer As DialogResult
    ''' <summary>The file that an open or save dialog is answered with.</summary>
    Public FileName As String
    Private ReadOnly timer As Timer

    Sub New(Optional ByVal answer As DialogResult = DialogResult.OK)
        Me.Answer = answer
        timer = New Timer(AddressOf Check, Nothing, 100, 100)
    End Sub

    Private Sub Check(ByVal state As Object)
        Dim forms As List(Of Form)
        Try
            forms = Application.OpenForms.Cast(Of Form)().ToList()
        Catch ex As InvalidOperationException
            Return
        End Try
        For Each f As Form In forms
            If f.GetType().Name = "DialogForm" AndAlso f.Tag Is Nothing AndAlso f.Visible Then AnswerFileDialog(f)
            If f.GetType().Name <> "MessageBoxForm" OrElse f.Tag IsNot Nothing Then Continue For
            f.Tag = "answered"
            Dim text As String = CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
            SyncLock Texts
                Texts.Add(text)
            End SyncLock
            Dim result As DialogResult = Answer
            f.BeginInvoke(New MethodInvoker(Sub() f.DialogResult = result))
        Next
    End Sub

    Private Sub AnswerFileDialog(ByVal f As Form)
        Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        Dim dialog As Object = f.GetType().GetField("owner", Flags).GetValue(f)
        If Not TypeOf dialog Is FileDialog Then Return
        f.Tag = "answered"
        Dim box As ComboBox = CType(GetType(FileDialog).GetField("fileNameComboBox", Flags).GetValue(dialog), ComboBox)
        Dim path As String = FileName
        f.BeginInvoke(New MethodInvoker(Sub()
                                            box.Text = path
                                            GetType(FileDialog).GetMethod("OnClickOpenSaveButton", Flags).Invoke(dialog, {Nothing, EventArgs.Empty})
                                        End Sub))
    End Sub

    Function Has(ByVal part As String) As Boolean
        SyncLock Texts
            Return Texts.Any(Function(t) t.Contains(part))
        End SyncLock
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
