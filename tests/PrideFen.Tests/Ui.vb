Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs the program's forms on a thread of their own, as the application runs them, and reaches
''' the forms' private controls.
''' </summary>
Friend Module Ui
    ''' <summary>
    ''' Runs body on a new thread, with Table1 of the tests' own database empty and the shared
    ''' connection closed. The default form instances are kept per thread, so each body has its own.
    ''' </summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         Db.Clear()
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each window As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) Not f.InvokeRequired).ToArray()
                                             window.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        worker.IsBackground = True
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        If Not worker.Join(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("The forms did not finish within a minute.")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' The program's default form instances (My.Forms) of this thread.
    ''' </summary>
    Public ReadOnly Property Forms As Global.PrideFen.My.MyProject.MyForms
        Get
            Return Global.PrideFen.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Shows a form and lets it load.
    ''' </summary>
    Public Function Open(Of T As Form)(ByVal window As T) As T
        window.Show()
        Pump()
        Return window
    End Function

    ''' <summary>
    ''' Runs the message loop for a while, so that timers tick.
    ''' </summary>
    Public Sub Pump(Optional ByVal milliseconds As Integer = 0)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Now < until
    End Sub

    Public Function Member(Of T)(ByVal owner As Object, ByVal name As String) As T
        Dim prop As PropertyInfo = owner.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Return CType(prop.GetValue(owner, Nothing), T)
    End Function

    ''' <summary>
    ''' Clicks a button of the form, private or not.
    ''' </summary>
    Public Sub Click(ByVal window As Form, ByVal button As String)
        Member(Of Button)(window, button).PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks a link label of the form, private or not, as a user's click raises LinkClicked.
    ''' </summary>
    Public Sub ClickLink(ByVal window As Form, ByVal link As String)
        Dim label As LinkLabel = Member(Of LinkLabel)(window, link)
        Dim raise As MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic)
        raise.Invoke(label, New Object() {New LinkLabelLinkClickedEventArgs(label.Links(0))})
    End Sub

    ''' <summary>
    ''' Clicks a cell of the grid, as a user's click selects its row and raises CellClick.
    ''' </summary>
    Public Sub ClickCell(ByVal grid As DataGridView, ByVal columnIndex As Integer, ByVal rowIndex As Integer)
        grid.CurrentCell = grid(columnIndex, rowIndex)
        Dim raise As MethodInfo = GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        raise.Invoke(grid, New Object() {New DataGridViewCellEventArgs(columnIndex, rowIndex)})
    End Sub

    ''' <summary>
    ''' The values of one column of a grid, from top to bottom.
    ''' </summary>
    Public Function Column(ByVal grid As DataGridView, ByVal name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells(name).Value.ToString())).ToArray()
    End Function
End Module

''' <summary>
''' Answers the modal windows that the program opens, in turn, from their own message loop: each
''' step is given the innermost window. Messages keeps, in order, the caption and text of each
''' message box and the name of each other window. A window that no step is left for is
''' cancelled, so that no test can hang.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Private ReadOnly steps As Queue(Of Action(Of Form))
    Private ReadOnly seen As New List(Of Form)
    Public ReadOnly Messages As New List(Of String)
    Private WithEvents Clock As New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}

    Public Sub New(ByVal ParamArray steps() As Action(Of Form))
        Me.steps = New Queue(Of Action(Of Form))(steps)
    End Sub

    Public Shared Function Answer(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(window) window.DialogResult = result
    End Function

    Public Shared ReadOnly Ok As Action(Of Form) = Answer(DialogResult.OK)
    Public Shared ReadOnly Yes As Action(Of Form) = Answer(DialogResult.Yes)
    Public Shared ReadOnly No As Action(Of Form) = Answer(DialogResult.No)

    Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        Dim window As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not f.InvokeRequired)
        If window Is Nothing OrElse seen.Contains(window) Then Exit Sub
        seen.Add(window)
        Dim text As FieldInfo = window.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        Messages.Add(If(text Is Nothing, window.Name, window.Text & ": " & CStr(text.GetValue(window))))
        window.BeginInvoke(If(steps.Count > 0, steps.Dequeue(), Answer(DialogResult.Cancel)), window)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
    End Sub
End Class
