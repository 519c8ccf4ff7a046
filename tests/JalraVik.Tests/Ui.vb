Imports System.Reflection
Imports System.Threading

' The tests share the program's Shared fields, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on a thread of its own, as the program runs its windows: the program's default
''' windows (My.Forms) are new on each such thread. Message boxes that open meanwhile are read and
''' answered, and the windows left open are closed when the test ends.
''' </summary>
Friend Module Ui
    Friend ReadOnly Messages As New List(Of String)
    Friend Reply As DialogResult

    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Messages.Clear()
        Reply = DialogResult.OK
        Dim worker As New Thread(
            Sub()
                Try
                    Dim answerer As New Windows.Forms.Timer With {.Interval = 50}
                    AddHandler answerer.Tick, AddressOf AnswerMessageBoxes
                    answerer.Start()
                    Try
                        body()
                    Finally
                        answerer.Stop()
                        For Each open In Application.OpenForms.Cast(Of Form).ToList()
                            open.Dispose()
                        Next
                    End Try
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        If Not worker.Join(120000) Then Throw New TimeoutException("The test's windows did not return.")
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        For Each open In Application.OpenForms.Cast(Of Form).ToList()
            If open.GetType().Name = "MessageBoxForm" AndAlso open.DialogResult = DialogResult.None Then
                Messages.Add(CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open)))
                open.DialogResult = Reply
            End If
        Next
    End Sub

    ''' <summary>A control of the window, by the name the designer gives it.</summary>
    Function Part(Of T As Control)(window As Form, name As String) As T
        Return CType(window.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>The text a control of the window shows.</summary>
    Function Text(window As Form, name As String) As String
        Return Part(Of Control)(window, name).Text
    End Function

    ''' <summary>Raises the button's Click as a user's click does, shown or not.</summary>
    Sub Click(window As Form, name As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(Part(Of Control)(window, name), {EventArgs.Empty})
    End Sub

    ''' <summary>Lets the window paint, as it does once the program is idle.</summary>
    Sub Paint(window As Form)
        window.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>The windows the program has open and shown, by name.</summary>
    Function Shown() As List(Of String)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).Select(Function(f) f.Name).ToList()
    End Function
End Module
