Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test body on one UI thread with its own message loop, as the program does, so the
''' forms' default instances (My.Forms) are the same for all tests.
''' </summary>
Public Module Ui
    Private host As Form

    Public Sub Run(body As Action)
        If host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(New ThreadStart(Sub()
                                                    host = New Form()
                                                    Dim h = host.Handle
                                                    ready.Set()
                                                    Application.Run()
                                                End Sub))
            t.IsBackground = True
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            ready.WaitOne()
            ' The message loop ends before the test domain unloads, so nothing is left painting.
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                                 host.BeginInvoke(New MethodInvoker(AddressOf Application.ExitThread))
                                                                 t.Join(5000)
                                                             End Sub
        End If
        Dim failure As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            body()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Runs body and answers every message box it shows (MsgBox is modal) with the given button;
    ''' returns the texts of those boxes. kind names another modal form type to answer instead,
    ''' such as the colour dialog's form.
    ''' </summary>
    Public Function MsgBoxes(body As Action, Optional answer As DialogResult = DialogResult.OK, Optional kind As String = "MessageBoxForm") As List(Of String)
        Dim texts As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Windows.Forms.Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form).ToList()
                                       If box.GetType().Name = kind AndAlso answered.Add(box) Then
                                           Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                           texts.Add(If(text Is Nothing, box.Text, CStr(text.GetValue(box))))
                                           box.DialogResult = answer
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            body()
        Finally
            timer.Stop()
        End Try
        Return texts
    End Function

    ''' <summary>
    ''' Runs trigger, which shows the dialog modally, and drives the dialog with drive once it is
    ''' on screen.
    ''' </summary>
    Public Sub Modal(dialog As Form, drive As Action, trigger As Action)
        Dim timer As New Windows.Forms.Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   If dialog.Visible Then
                                       timer.Stop()
                                       drive()
                                   End If
                               End Sub
        timer.Start()
        Try
            trigger()
        Finally
            timer.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' Calls a window's own handler for an event that a test cannot raise through the control
    ''' (a key press, a track bar scroll, a link click).
    ''' </summary>
    Public Sub Raise(target As Object, handler As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, {target, If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Brings the button's tab pages to the front, as a user would, and clicks it.</summary>
    Public Sub Press(button As Button)
        Dim c As Control = button
        While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
        button.PerformClick()
    End Sub

    ''' <summary>Selects one row of a list view the way a click does: the others are deselected.</summary>
    Public Sub Choose(list As ListView, row As Integer)
        list.SelectedItems.Clear()
        list.Items(row).Selected = True
    End Sub

    ''' <summary>Lets the message loop run until the condition holds or the time is up.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional seconds As Double = 10) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        While Not condition()
            If DateTime.Now > deadline Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return True
    End Function
End Module
