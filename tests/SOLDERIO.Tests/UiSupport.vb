' UI helpers for the tests: run code on an STA thread with a WinForms message loop (Mono
' WinForms under Xvfb), answer the message boxes and input boxes the code under test raises.
Public Module UiSupport

    Private uiError As Exception
    Private uiThread As Threading.Thread
    Private uiControl As Control

    ' Mono WinForms serves one UI thread reliably (a second thread's timers never fire), so one
    ' background STA thread runs a message loop for the whole test run and RunUi posts to it.
    Private Sub EnsureUiThread()
        If uiThread IsNot Nothing Then Return
        Dim ready As New Threading.ManualResetEvent(False)
        uiThread = New Threading.Thread(
            Sub()
                AddHandler Application.ThreadException, Sub(s, e) If uiError Is Nothing Then uiError = e.Exception
                uiControl = New Control()
                uiControl.CreateControl()
                ready.Set()
                Do
                    Application.Run() ' Application.Exit (closing Principal) ends a run; the loop starts again
                Loop
            End Sub) With {.IsBackground = True}
        uiThread.SetApartmentState(Threading.ApartmentState.STA)
        uiThread.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Runs action on the UI thread (STA, running message loop) and rethrows its exception
    ''' here. Afterwards open forms are disposed and the My.Forms default instances dropped.</summary>
    Public Sub RunUi(action As Action)
        EnsureUiThread()
        uiError = Nothing
        Dim done As New Threading.ManualResetEvent(False)
        uiControl.BeginInvoke(New MethodInvoker(
            Sub()
                Try
                    action()
                Catch ex As Exception
                    If uiError Is Nothing Then uiError = ex
                Finally
                    Try
                        CloseAll()
                    Catch
                    End Try
                    done.Set()
                End Try
            End Sub))
        If Not done.WaitOne(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("UI action did not finish")
        If uiError IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(uiError).Throw()
    End Sub

    Private Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            Try
                f.Dispose()
            Catch
            End Try
        Next
        ' Setting a My.Forms property to Nothing disposes that default instance; the next use builds a new one.
        Dim forms = MyForms()
        For Each p In forms.GetType().GetProperties()
            If GetType(Form).IsAssignableFrom(p.PropertyType) AndAlso p.CanWrite Then
                Try
                    p.SetValue(forms, Nothing)
                Catch
                End Try
            End If
        Next
    End Sub

    ''' <summary>Processes pending window messages for a short while (forms shown get loaded and painted).</summary>
    Public Sub Pump(Optional ms As Integer = 100)
        Dim until = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While Now < until
    End Sub

    ''' <summary>Runs action (on the UI thread) and closes every message box it opens, answering with
    ''' answer when the box has that button, else with its first button; an input box gets
    ''' inputText and OK. Returns the texts of the message boxes (and the prompts of input boxes).</summary>
    Public Function CloseMessages(action As Action, Optional answer As DialogResult = DialogResult.No,
                                  Optional inputText As String = "") As List(Of String)
        Dim texts As New List(Of String)
        Dim watcher As New Timer With {.Interval = 50}
        AddHandler watcher.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim name = f.GetType().Name
                    If f.Visible AndAlso name.IndexOf("MessageBox", StringComparison.OrdinalIgnoreCase) >= 0 Then
                        texts.Add(MessageText(f))
                        ' Mono's box returns what its clicked button sets, so a button is clicked (Yes/No/OK by text).
                        Dim buttons = AllControls(f).OfType(Of Button)().ToList()
                        Dim b = buttons.FirstOrDefault(Function(x) x.DialogResult = answer OrElse x.Text = answer.ToString())
                        If b Is Nothing Then b = buttons.First()
                        b.PerformClick()
                    ElseIf f.Visible AndAlso f.Modal AndAlso AllControls(f).OfType(Of TextBox)().Any() Then
                        ' InputBox: under Mono a plain modal Form with a prompt label, a TextBox, OK and Cancel.
                        Dim controls = AllControls(f)
                        texts.Add(String.Join(" ", controls.OfType(Of Label)().Select(Function(l) l.Text)))
                        controls.OfType(Of TextBox)().First().Text = inputText
                        controls.OfType(Of Button)().First(Function(b) b.DialogResult = DialogResult.OK OrElse b.Text = "OK").PerformClick()
                    End If
                Next
            End Sub
        watcher.Start()
        Try
            action()
        Finally
            watcher.Dispose()
        End Try
        Return texts
    End Function

    Private Function AllControls(c As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each child As Control In c.Controls
            all.Add(child)
            all.AddRange(AllControls(child))
        Next
        Return all
    End Function

    ' Mono's message box draws its text itself and keeps it in a private string field.
    Private Function MessageText(f As Form) As String
        For Each fi In f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
            If fi.FieldType Is GetType(String) AndAlso fi.Name.IndexOf("text", StringComparison.OrdinalIgnoreCase) >= 0 Then
                Return CStr(fi.GetValue(f))
            End If
        Next
        Return String.Join(" ", AllControls(f).OfType(Of Label)().Select(Function(l) l.Text))
    End Function

    ' The program's controls are Friend members and its handlers Private, so tests reach them by name.
    Private Const Members = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic

    ''' <summary>A member (control, component, WithEvents field) of a program object, by name.</summary>
    Public Function Ctl(Of T)(owner As Object, name As String) As T
        Dim p = owner.GetType().GetProperty(name, Members)
        Return DirectCast(If(p IsNot Nothing, p.GetValue(owner), owner.GetType().GetField(name, Members).GetValue(owner)), T)
    End Function

    ''' <summary>Calls a (private) method of a program object, rethrowing what it throws.</summary>
    Public Function CallMember(owner As Object, name As String, ParamArray args() As Object) As Object
        Try
            Return owner.GetType().GetMethod(name, Members).Invoke(owner, args)
        Catch ex As Reflection.TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            Return Nothing
        End Try
    End Function

    ''' <summary>The program's default instance of a form (My.Forms.X on the UI thread), as its code uses it.</summary>
    Public Function DefaultForm(Of T As Form)() As T
        Dim forms = MyForms()
        Return DirectCast(forms.GetType().GetProperty(GetType(T).Name).GetValue(forms), T)
    End Function

    ' The program's My.Forms object (Friend, so reached by reflection).
    Private Function MyForms() As Object
        Dim myProject = Type.GetType("SOLDERIO.My.MyProject, SOLDERIO", True)
        Return myProject.GetProperty("Forms", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(Nothing)
    End Function

    ''' <summary>Sets a caption of Principal's status items (BarUsuario, BarRol, BarEmpresa, BarSede) on the
    ''' default instance the forms read, as the sign-in does.</summary>
    Public Sub SetCaption(item As String, caption As String)
        Ctl(Of DevExpress.XtraBars.BarItem)(DefaultForm(Of SOLDERIO.Principal)(), item).Caption = caption
    End Sub

    ''' <summary>Clicks a ribbon item (BarButtonItem) of a form, by name.</summary>
    Public Sub ClickItem(owner As Object, name As String)
        Ctl(Of DevExpress.XtraBars.BarItem)(owner, name).PerformClick()
    End Sub

    ''' <summary>The texts of all cells a GridControl shows.</summary>
    Public Function GridCells(grid As Control) As List(Of String)
        Dim dgv = AllControls(grid).OfType(Of DataGridView)().First()
        Return dgv.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).Select(Function(c) Convert.ToString(c.Value)).ToList()
    End Function

End Module
