Imports System.Collections.Generic
Imports System.Linq
Imports System.Windows.Forms

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Closes the modal windows a test opens, as a user would: a timer on the UI thread waits for the
''' named form to show, lets the test act on it, then clicks the named button.
''' </summary>
Public Module UI

    Private ReadOnly steps As New Queue(Of Tuple(Of String, Action(Of Form), String))
    Private WithEvents tick As Timer

    ''' <summary>Queues a step: when a form named formName is shown, run act on it, then click buttonName.</summary>
    Public Sub OnForm(ByVal formName As String, ByVal act As Action(Of Form), ByVal buttonName As String)
        steps.Enqueue(Tuple.Create(formName, act, buttonName))
        If tick Is Nothing Then
            tick = New Timer With {.Interval = 150}
        End If
        tick.Start()
    End Sub

    Public Sub OnForm(ByVal formName As String, ByVal buttonName As String)
        OnForm(formName, Nothing, buttonName)
    End Sub

    ''' <summary>The steps not yet run (0 once every window was closed).</summary>
    Public ReadOnly Property Pending As Integer
        Get
            Return steps.Count
        End Get
    End Property

    Public Sub Reset()
        steps.Clear()
        If tick IsNot Nothing Then tick.Stop()
    End Sub

    ''' <summary>
    ''' Clicks the button named name on form f from a timer of its own, once the step is over, so that
    ''' a modal window it opens is closed by the next steps (a timer doesn't tick inside its own Tick;
    ''' BeginInvoke would run the click in another context, where My.Forms holds other forms).
    ''' </summary>
    Public Sub Click(ByVal f As Form, ByVal name As String)
        Dim button As IButtonControl = Find(Of Control)(f, name)
        Dim later As New Timer With {.Interval = 1}
        AddHandler later.Tick, Sub()
                                   later.Dispose()
                                   button.PerformClick()
                               End Sub
        later.Start()
    End Sub

    ''' <summary>The control named name on form f, found at any depth.</summary>
    Public Function Find(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return DirectCast(f.Controls.Find(name, True)(0), T)
    End Function

    Private Sub tick_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tick.Tick
        If steps.Count = 0 Then
            tick.Stop()
            Return
        End If
        Dim [step] = steps.Peek()
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso (f.Name = [step].Item1 OrElse f.GetType().Name = [step].Item1) Then
                steps.Dequeue()
                If [step].Item2 IsNot Nothing Then [step].Item2.Invoke(f)
                ' No button: the act clicked (UI.Click) or closed what it needed.
                If [step].Item3 Is Nothing Then Return
                Dim found = f.Controls.Find([step].Item3, True)
                ' A MessageBox's buttons have no names: find them by their text.
                If found.Length = 0 Then found = f.Controls.Cast(Of Control).Where(Function(c) c.Text = [step].Item3).ToArray()
                If found.Length > 0 Then
                    ' Posted, not run here: a click that opens a modal window would block this tick
                    ' (Mono runs no tick of a timer whose Tick handler has not returned).
                    f.BeginInvoke(New MethodInvoker(AddressOf DirectCast(found(0), IButtonControl).PerformClick))
                Else
                    f.Close()
                End If
                Return
            End If
        Next
    End Sub

End Module
