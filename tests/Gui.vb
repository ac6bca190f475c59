Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs the program's forms on one thread, as the program does, so its default instances stay the
''' same; dialogs that open meanwhile are answered in the order the test lists the answers.
''' </summary>
Public Class Gui
    Private Shared oThread As Thread
    Private Shared ReadOnly oWork As New BlockingCollection(Of Action)
    Private Shared ReadOnly oAnswers As New ConcurrentQueue(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))

    Public Shared Sub Run(ByVal body As Action)
        SyncLock oWork
            If oThread Is Nothing Then
                oThread = New Thread(AddressOf Pump) With {.IsBackground = True}
                oThread.SetApartmentState(ApartmentState.STA)
                oThread.Start()
            End If
        End SyncLock
        Dim oError As Exception = Nothing
        Using done As New ManualResetEventSlim
            oWork.Add(Sub()
                          Try
                              body()
                          Catch ex As Exception
                              oError = ex
                          Finally
                              done.Set()
                          End Try
                      End Sub)
            If Not done.Wait(TimeSpan.FromSeconds(60)) Then
                ' Closes what is left open, so the next test gets the thread back.
                oMarshal.BeginInvoke(New MethodInvoker(AddressOf CloseAll))
                done.Wait(TimeSpan.FromSeconds(10))
                Throw New TimeoutException("The forms did not finish; left open: " & oOpen)
            End If
        End Using
        Dim oLeft As KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)) = Nothing
        Dim iLeft As Integer = oAnswers.Count
        While oAnswers.TryDequeue(oLeft) : End While
        If oError Is Nothing Then oError = oAnswerError
        oAnswerError = Nothing
        If oError IsNot Nothing Then ExceptionDispatchInfo.Capture(oError).Throw()
        Assert.True(iLeft = 0, iLeft & " expected dialog(s) never showed.")
    End Sub

    ''' <summary>The next form of type T that shows gets this answer.</summary>
    Public Shared Sub Answer(Of T As Form)(ByVal action As Action(Of T))
        oAnswers.Enqueue(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(
            Function(f) TypeOf f Is T, Sub(f) action(DirectCast(f, T))))
    End Sub

    ''' <summary>The next message box is answered with the button of that text; its caption and
    ''' text go to the list given.</summary>
    Public Shared Sub AnswerMessage(ByVal button As String, Optional ByVal shown As List(Of String) = Nothing)
        oAnswers.Enqueue(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(
            Function(f) f.GetType().Name = "MessageBoxForm",
            Sub(f)
                If shown IsNot Nothing Then shown.Add(f.Text & ": " & MessageText(f))
                For Each c As Control In f.Controls
                    If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = button Then DirectCast(c, Button).PerformClick()
                Next
            End Sub))
    End Sub

    Private Shared Function MessageText(ByVal f As Form) As String
        Dim oField As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(oField Is Nothing, "", CStr(oField.GetValue(f)))
    End Function

    Private Shared oMarshal As Control
    Private Shared oOpen As String = ""

    Private Shared Sub Pump()
        oMarshal = New Control
        oMarshal.CreateControl()
        Dim oTimer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler oTimer.Tick, AddressOf OnTick
        oTimer.Start()
        For Each a As Action In oWork.GetConsumingEnumerable()
            a()
        Next
    End Sub

    Private Shared Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
        oOpen = String.Join(", ", Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).Select(Function(f) f.GetType().Name & " '" & f.Text & "'"))
        Dim oAnswer As KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)) = Nothing
        If Not oAnswers.TryPeek(oAnswer) Then Return
        Dim oFront As Form = Nothing
        For Each f As Form In Application.OpenForms
            If f.Visible Then oFront = f
        Next
        If oFront Is Nothing OrElse Not oAnswer.Key(oFront) Then Return
        oAnswers.TryDequeue(oAnswer)
        ' The answer runs from the message loop, not inside the tick, so that a dialog it opens
        ' can be answered by the next ticks.
        oMarshal.BeginInvoke(New MethodInvoker(Sub()
                                                   Try
                                                       oAnswer.Value.Invoke(oFront)
                                                   Catch ex As Exception
                                                       ' A failed check ends the test: its forms close so that the test's body returns.
                                                       oAnswerError = ex
                                                       CloseAll()
                                                   End Try
                                               End Sub))
    End Sub

    Private Shared oAnswerError As Exception

    Private Shared Sub CloseAll()
        Dim oLeft As KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)) = Nothing
        While oAnswers.TryDequeue(oLeft) : End While
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            If f.Modal Then f.DialogResult = DialogResult.Cancel Else f.Close()
        Next
    End Sub
End Class
