Imports System.Reflection
Imports ClassOutlookBarLibrary

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program as its users do: its own Main on a thread of its own, with the tests acting on
''' the window through that thread. A message box or chart is a modal form that the test answers.
''' </summary>
Module Ui
    Public Menu As frmMenu
    ' The last click, and what it threw, for the test that waits on it.
    Private Pending As IAsyncResult
    Private Failure As Exception

    ' Once Load has filled M, the window takes the tests' calls as soon as Load has ended.
    Private Sub Start()
        Dim Program As New Thread(Sub() GetType(frmMenu).Assembly.EntryPoint.Invoke(Nothing, Nothing))
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Program.SetApartmentState(ApartmentState.STA)
        Program.IsBackground = True
        Program.Start()
        WaitFor(Function()
                    Menu = Application.OpenForms.OfType(Of frmMenu).FirstOrDefault(Function(f) Not f.IsDisposed)
                    Return Menu IsNot Nothing AndAlso M.Any(Function(b) b <> 0)
                End Function, "The window did not open.")
    End Sub

    ''' <summary>
    ''' Waits until condition holds, for a minute at most; a click that threw ends the wait.
    ''' </summary>
    Private Sub WaitFor(ByVal condition As Func(Of Boolean), ByVal failed As String)
        Dim Until As Date = Now.AddSeconds(60)
        Do Until condition()
            If Failure IsNot Nothing Then Throw New Exception("The click threw.", Failure)
            If Now > Until Then Throw New TimeoutException(failed)
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' Starts the program when its window is not open, then brings it back to the factory values,
    ''' with no page or dialog shown and the keyboard interface.
    ''' </summary>
    Public Sub Reset()
        If Menu Is Nothing OrElse Menu.IsDisposed Then Start()
        Failure = Nothing
        Run(Sub()
                For Each Left As Form In Application.OpenForms.OfType(Of Form).Where(Function(f) f.Modal).ToList
                    Left.Close()
                Next
                Menu.CloseFRM()
                mC = 0
                SetDefaultVal()
                mRS232 = False : mUSB = False
            End Sub)
    End Sub

    Public Sub Run(ByVal action As Action)
        Menu.Invoke(action)
    End Sub

    Public Function Run(Of T)(ByVal value As Func(Of T)) As T
        Return Menu.Invoke(value)
    End Function

    ''' <summary>
    ''' Clicks without waiting: the click may open a modal form, which the test then answers.
    ''' </summary>
    Public Sub Click(ByVal target As Func(Of Button))
        Pending = Menu.BeginInvoke(New Action(Sub()
                                                  Try
                                                      target().PerformClick()
                                                  Catch Thrown As Exception
                                                      Failure = Thrown
                                                  End Try
                                              End Sub))
    End Sub

    ''' <summary>
    ''' Closes the window as its close box does, without waiting: closing may ask to save.
    ''' </summary>
    Public Sub CloseWindow()
        Pending = Menu.BeginInvoke(New Action(AddressOf Menu.Close))
    End Sub

    ''' <summary>
    ''' Selects the band of the outlook bar and clicks the icon with that caption.
    ''' </summary>
    Public Sub Icon(ByVal band As Integer, ByVal caption As String)
        Click(Function()
                  Dim Bar As OutlookBar = Menu.Controls.OfType(Of OutlookBar).First
                  Bar.SelectBand(band)
                  Return Bar.Controls.OfType(Of IconPanel).Single(Function(p) p.Visible).Controls.OfType(Of Button).Single(Function(b) b.Text = caption)
              End Function)
    End Sub

    ''' <summary>
    ''' The page shown in Panel2, once it is there.
    ''' </summary>
    Public Function Page(Of T As Form)() As T
        Dim Shown As T = Nothing
        WaitFor(Function()
                    Shown = Run(Function() Menu.Panel2.Controls.OfType(Of T).FirstOrDefault)
                    Return Shown IsNot Nothing
                End Function, "The page was not shown.")
        Return Shown
    End Function

    ''' <summary>
    ''' The next modal form, once it is shown.
    ''' </summary>
    Public Function Modal() As Form
        Dim Shown As Form = Nothing
        WaitFor(Function()
                    Shown = Run(Function() Application.OpenForms.OfType(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible))
                    Return Shown IsNot Nothing
                End Function, "No dialog was shown.")
        Return Shown
    End Function

    ''' <summary>
    ''' Does action on the next modal form.
    ''' </summary>
    Public Sub Pick(Of T As Form)(ByVal action As Action(Of T))
        Dim Dialog As Form = Modal()
        Run(Sub() action(Dialog))
        Settle(Dialog)
    End Sub

    ''' <summary>
    ''' Answers the next message box, or accepts (with Cancel, cancels) the next file dialog, and
    ''' returns its message.
    ''' </summary>
    Public Function Answer(Optional ByVal reply As DialogResult = DialogResult.OK) As String
        Dim Dialog As Form = Modal()
        Dim Message As FieldInfo = Dialog.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Answer = IIf(Message Is Nothing, Dialog.Text, Message?.GetValue(Dialog))
        Run(Sub()
                If Message Is Nothing Then CType(If(reply = DialogResult.Cancel, Dialog.CancelButton, Dialog.AcceptButton), Button).PerformClick() Else Dialog.DialogResult = reply
            End Sub)
        Settle(Dialog)
    End Function

    ''' <summary>
    ''' The window is still open, with no dialog shown.
    ''' </summary>
    Public Function StillOpen() As Boolean
        Return Not Menu.IsDisposed AndAlso Not Run(AddressOf DialogShown)
    End Function

    ' A modal form (message box, file dialog or chart) is shown; call it on the window's thread.
    Private Function DialogShown() As Boolean
        Return Application.OpenForms.OfType(Of Form).Any(Function(f) f.Modal AndAlso f.Visible)
    End Function

    ''' <summary>
    ''' Waits until the dialog has closed and the click that opened it has ended or opened another.
    ''' </summary>
    Private Sub Settle(ByVal dialog As Form)
        WaitFor(Function() Pending.IsCompleted OrElse Run(Function() Not dialog.Visible AndAlso DialogShown()), "The dialog stayed open.")
    End Sub
End Module
