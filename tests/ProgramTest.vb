Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts with a fresh database, no forms and the data module's state cleared, and can
''' answer the modal dialogs (MsgBox, ShowDialog) that the program opens.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected Sub New()
        Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Reset()
    End Sub

    Private Shared Sub Reset()
        ' The X input focus goes back to the root before the windows go: a focus left on a
        ' destroyed window crashes Mono at the next key event.
        If focusGiven Then
            Dim display As IntPtr = XOpenDisplay(IntPtr.Zero)
            XSetInputFocus(display, New IntPtr(1), 1, IntPtr.Zero)
            XCloseDisplay(display)
            WaitFor(Function() Form.ActiveForm Is Nothing)
            focusGiven = False
        End If
        Dim forms As Object = MyProject.Forms
        For Each p As PropertyInfo In forms.GetType().GetProperties()
            If GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(forms, Nothing)
        Next
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        If Module1.MyReader IsNot Nothing Then Module1.MyReader.Close()
        Module1.MyReader = Nothing
        If Module1.database IsNot Nothing Then Module1.database.Connection.Close()
        Module1.database = Nothing
        IO.File.Delete(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Module1).Assembly.Location), "Remedies.db"))
        Module1.qsnCountr = 0
        Module1.ok = Nothing
        Module1.FQ = Nothing
    End Sub

    ''' <summary>
    ''' Runs action; each modal form that opens meanwhile is handed in turn to the next answer,
    ''' posted to its own message loop so that the answer may open further dialogs.
    ''' </summary>
    Protected Shared Sub Answering(ByVal action As Action, ByVal ParamArray answers() As Action(Of Form))
        Dim answered As New List(Of Form)
        Dim failure As Exception = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If Not f.Modal OrElse Not f.Visible OrElse answered.Contains(f) Then Continue For
                        answered.Add(f)
                        If answered.Count > answers.Length OrElse failure IsNot Nothing Then
                            ' A dialog nobody expected is closed, so the test fails instead of hanging.
                            If failure Is Nothing Then failure = New InvalidOperationException("Unexpected dialog: " & If(MessageText(f), f.Name))
                            f.DialogResult = DialogResult.Cancel
                            Continue For
                        End If
                        Dim answer As Action(Of Form) = answers(answered.Count - 1)
                        f.BeginInvoke(Sub()
                                          Try
                                              answer(f)
                                          Catch ex As Exception
                                              failure = ex
                                              f.DialogResult = DialogResult.Cancel
                                          End Try
                                      End Sub)
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Assert.Equal(answers.Length, answered.Count)
    End Sub

    ''' <summary>
    ''' An answer to a MsgBox: checks its message and closes it with the given button.
    ''' </summary>
    Protected Shared Function Says(ByVal message As String, ByVal button As DialogResult) As Action(Of Form)
        Return Sub(f)
                   Assert.Equal(message, MessageText(f))
                   f.DialogResult = button
               End Sub
    End Function

    Protected Shared Function MessageText(ByVal f As Form) As String
        Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return If(field Is Nothing, Nothing, field.GetValue(f))
    End Function

    ''' <summary>
    ''' Starts the program and enters a client (name RAM, mobile 9876543210) in the client-details
    ''' dialog in the given language, with Proceed.
    ''' </summary>
    Protected Shared Sub StartWithClient(Optional ByVal language As String = "English")
        Answering(Sub() MyProject.Forms.Splsh.Show(),
                  Sub(dialog)
                      Dim details As UserInformation = dialog
                      details.txtName.Text = "RAM"
                      details.txtMbl.Text = "9876543210"
                      details.ComboBox1.Text = language
                      details.btnPcd.PerformClick()
                  End Sub,
                  Says("This Is A Demo Version, So Every Time You'll Get Same Results.", DialogResult.OK))
    End Sub

    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XSetInputFocus Lib "libX11.so.6" (ByVal display As IntPtr, ByVal window As IntPtr, ByVal revertTo As Integer, ByVal time As IntPtr) As Integer
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (ByVal display As IntPtr) As Integer

    ''' <summary>
    ''' Gives the form's window the X input focus, as a window manager does when the user clicks it;
    ''' Xvfb has none, and SendKeys types into the active window only.
    ''' </summary>
    Private Shared focusGiven As Boolean

    Protected Shared Sub GiveInputFocus(ByVal f As Form)
        Dim hwndType As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.Hwnd")
        Dim hwnd As Object = hwndType.GetMethod("ObjectFromHandle").Invoke(Nothing, {f.Handle})
        Dim display As IntPtr = XOpenDisplay(IntPtr.Zero)
        XSetInputFocus(display, hwndType.GetField("whole_window", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(hwnd), 2, IntPtr.Zero)
        XCloseDisplay(display)
        focusGiven = True
        WaitFor(Function() Form.ActiveForm Is f)
    End Sub

    Protected Shared Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim until As Date = Date.Now.AddSeconds(3)
        While Not condition() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Clicks a link label's link.
    ''' </summary>
    Protected Shared Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    Protected Shared Function Scalar(ByVal sql As String) As Object
        Return Module1.Db.Command(sql).ExecuteScalar()
    End Function
End Class
