Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test steps on one thread, as the program runs: its default form instances (My.Forms)
''' belong to the thread that made them. Message boxes and popup menus that a step opens are
''' answered here.
''' </summary>
Friend Module Ui
    Private ReadOnly steps As New BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartWorker()

    ''' <summary>The popup components the program's forms created, released after the last test.</summary>
    Friend ReadOnly popups As New HashSet(Of Object)

    Public ReadOnly Property Forms As ViceCity_Tool.My.MyProject.MyForms
        Get
            Return ViceCity_Tool.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Settings As ViceCity_Tool.My.MySettings
        Get
            Return ViceCity_Tool.My.MySettings.Default
        End Get
    End Property

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each stepAction In steps.GetConsumingEnumerable()
                                    stepAction()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Runs the step on the UI thread and returns the texts of the message boxes it showed, and
    ''' of each popup menu its items, joined by ", " with "-" for a separator. The answers are
    ''' taken in turn: a box with a button for the next DialogResult gets that one, any other box
    ''' its first button; an open popup menu gets the item whose text is the next String, and is
    ''' closed without a choice when there is none.
    ''' </summary>
    Public Function Run(ByVal stepAction As Action, ByVal ParamArray answers() As Object) As List(Of String)
        Dim shown As New List(Of String)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim
            steps.Add(Sub()
                          Dim pending As New Queue(Of Object)(answers)
                          Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                          AddHandler timer.Tick, Sub() Answer(shown, pending)
                          timer.Start()
                          Try
                              stepAction()
                              Application.DoEvents()
                              For Each openForm In Application.OpenForms
                                  Dim popup = openForm.GetType().GetField("oPopUp", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(openForm)
                                  If popup IsNot Nothing Then popups.Add(popup)
                              Next
                          Catch ex As Exception
                              failure = ExceptionDispatchInfo.Capture(ex)
                          Finally
                              timer.Dispose()
                              done.Set()
                          End Try
                      End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
        Return shown
    End Function

    Private Sub Answer(ByVal shown As List(Of String), ByVal pending As Queue(Of Object))
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            Dim buttons = box.Controls.OfType(Of Button)().ToList()
            ' Mono's buttons carry no DialogResult of their own; their text names it.
            Dim choice = buttons.FirstOrDefault(Function(b) pending.Count > 0 AndAlso b.Text = pending.Peek().ToString())
            If choice Is Nothing Then choice = buttons.First() Else pending.Dequeue()
            choice.PerformClick()
        Next
        ' Mono hands the keyboard to an open menu; that is where the popup menu is found.
        Dim menu = TryCast(GetType(Application).GetField("keyboard_capture", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), ToolStripDropDown)
        If menu IsNot Nothing AndAlso menu.Visible Then
            shown.Add(String.Join(", ", menu.Items.Cast(Of ToolStripItem)().Select(Function(i) If(TypeOf i Is ToolStripSeparator, "-", i.Text))))
            Dim text = If(pending.Count > 0, TryCast(pending.Dequeue(), String), Nothing)
            Dim item = menu.Items.Cast(Of ToolStripItem)().FirstOrDefault(Function(i) i.Text = text)
            If item Is Nothing Then menu.Close() Else item.PerformClick()
        End If
    End Sub

    ''' <summary>Raises a right-button MouseUp on a control or the tray icon, as a right-click does.</summary>
    Public Sub RightClick(ByVal target As Object)
        Raise(target, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
    End Sub

    ''' <summary>Calls the protected or private On... method that raises an event.</summary>
    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>Closes every open form of the program, as its end does.</summary>
    Public Sub CloseAll()
        Run(Sub()
                For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
                    openForm.Close()
                Next
            End Sub)
    End Sub

    ''' <summary>Makes a fresh working directory holding a copy of the program's core folder.</summary>
    Public Function NewWorkDir() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "vct-" & Guid.NewGuid().ToString("N"))
        My.Computer.FileSystem.CopyDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "core"), Path.Combine(dir, "core"))
        Environment.CurrentDirectory = dir
        Return dir
    End Function
End Module

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class

''' <summary>
''' Closes the program's forms after the last test and releases their popup components while the
''' test domain still runs: Mono crashes when it releases them while it unloads the domain.
''' </summary>
Public Class ProgramFixture
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
        For Each popup In Ui.popups
            System.Runtime.InteropServices.Marshal.FinalReleaseComObject(popup)
        Next
    End Sub
End Class
