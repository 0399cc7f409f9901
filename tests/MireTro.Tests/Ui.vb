Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs every test body on one thread that owns the windows, and answers the modal dialogs the
''' program opens: a message box is recorded in Messages and closed; any other new window goes to
''' OnDialog, which a test sets.
''' </summary>
Public Module Ui
    ''' <summary>
    ''' Work is drained by the owner thread that the module constructor starts. That thread is STA,
    ''' as Windows Forms needs, and is a background thread, so it does not keep the process alive.
    ''' </summary>
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Seen As New HashSet(Of Form)
    ''' <summary>
    ''' The timer is created on the owner thread by the first Run. Its 50 ms ticks call Answer only
    ''' while that thread pumps messages, either in Pump or in a modal loop.
    ''' </summary>
    Private Ticker As System.Windows.Forms.Timer
    Public ReadOnly Messages As New List(Of String)
    Public OnDialog As Func(Of Form, Boolean)

    Sub New()
        Dim owner As New Thread(Sub()
                                    For Each item In Work.GetConsumingEnumerable()
                                        item()
                                    Next
                                End Sub) With {.IsBackground = True}
        owner.SetApartmentState(ApartmentState.STA)
        owner.Start()
    End Sub

    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        Work.Add(Sub()
                     Try
                         ' Messages and OnDialog are reset for each body, so nothing carries over
                         ' from the previous test.
                         Messages.Clear()
                         OnDialog = Nothing
                         If Ticker Is Nothing Then
                             Ticker = New System.Windows.Forms.Timer With {.Interval = 50}
                             AddHandler Ticker.Tick, AddressOf Answer
                             Ticker.Start()
                         End If
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         ' Every open form is closed after each body, even a failing one, so the
                         ' next test starts with no windows.
                         For Each f In Application.OpenForms.Cast(Of Form).ToList()
                             f.Close()
                         Next
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        ' The body's exception is rethrown on the test thread with its original stack, so xunit
        ' reports the real assertion.
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Pumps the message loop until the condition holds or the time is up.</summary>
    Public Function Pump(condition As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        ' The condition is checked before any waiting, so a condition that already holds returns
        ' True at once. A condition that never holds just pumps for the given seconds.
        While Not condition()
            If DateTime.Now > deadline Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return True
    End Function

    Public Function Find(Of T As Control)(parent As Control, name As String) As T
        ' The search covers all nested controls. Single throws if no control, or more than one,
        ' has the name.
        Return CType(parent.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Follows a link as a click on it does.</summary>
    Public Sub Click(link As LinkLabel)
        ' OnLinkClicked is protected, so reflection raises LinkClicked with a fresh Link, as a
        ' user click would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(link, {New LinkLabelLinkClickedEventArgs(New LinkLabel.Link())})
    End Sub

    Public Iterator Function Descendants(parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each inner In Descendants(child)
                Yield inner
            Next
        Next
    End Function

    Private Sub Answer(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            ' Hidden forms and forms already handled are skipped, so each dialog is answered only
            ' once.
            If Not f.Visible OrElse Seen.Contains(f) Then Continue For
            ' A form with a private msgbox_text field is treated as the program's message box: its
            ' text is recorded and the form is closed.
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If text IsNot Nothing Then
                Seen.Add(f)
                Messages.Add(CStr(text.GetValue(f)))
                f.Close()
            ElseIf OnDialog IsNot Nothing Then
                Seen.Add(f)
                ' When OnDialog returns False the form is taken out of Seen, so it is offered
                ' again on the next tick.
                If Not OnDialog(f) Then Seen.Remove(f)
            End If
        Next
    End Sub
End Module
